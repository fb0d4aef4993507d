Imports NorleNix.Common

Partial Public Class TOSPS

    ''' <summary>
    ''' Shows the terms before a password is asked for (ReadModulePassword of HPM6 and HPM6-PPU):
    ''' True once they are ticked and confirmed, False when the dialog is cancelled or closed.
    ''' </summary>
    Public Shared Function Accepted() As Boolean
        ' Using disposes the form once ShowDialog returns, because a form shown modally is not
        ' disposed when it closes; only an OK result counts as acceptance.
        Using Terms As New TOSPS
            Return Terms.ShowDialog() = DialogResult.OK
        End Using
    End Function

    ''' <summary>
    ''' The dialog closes with OK only when CheckBox1 is ticked; otherwise the click scrolls the
    ''' terms instead of reporting an error.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If CheckBox1.Checked Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            ' The scroll offset is how far Label2 overhangs Panel1: with a 700-pixel label in a
            ' 250-pixel panel, position is 450, which brings the end of the text into view, where
            ' it asks for the tick.
            Dim n As Integer = Panel1.Height
            Dim m As Integer = Label2.Height
            Dim position As Integer = m - n
            Panel1.AutoScrollPosition = New System.Drawing.Point(0, position)
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' A Cancel result makes Accepted return False, the same as closing the window.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub InPW_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Items are added in the order simplified Chinese, English, traditional Chinese, and the
        ' selected index is used directly as the Language value in both directions, so this order
        ' must match the _Language values.
        ComboBox2.Items.Clear()
        ComboBox2.Items.Add("简体中文(CHS)")
        ComboBox2.Items.Add("English")
        ComboBox2.Items.Add("繁體中文(CHT)")
        ' Setting the index after Clear raises SelectedIndexChanged, which already applies the
        ' language; the following Linguister call applies it again.
        ComboBox2.SelectedIndex = Language
        Linguister()
    End Sub
    Private Sub Linguister()
        ' Falls back to English for any value other than the two Chinese variants; the window
        ' title always copies the group box caption.
        If Language = _Language.简体中文 Then
            OK.Text = "确定(&O)"
            Cancel.Text = "取消(&C)"
            GroupBox1.Text = "系统使用条款与隐私声明"
            Me.Text = GroupBox1.Text
            ' Paragraphs are separated with vbLf line feeds; Label1 and CheckBox1 carry the short
            ' prompt and the agreement text.
            Label2.Text = "尊敬的用户，" & vbLf & vbLf & "  欢迎使用我们的监控系统。在开始使用本系统之前，请您仔细阅读以下条款和隐私声明。通过使用本系统，即表示您同意遵守这些条款，并接受我们对您的活动进行监控和记录。如果您不同意下列任何条款，请勿使用本系统。" & vbLf & vbLf & "  授权访问：本系统仅限于授权人员访问。所有试图未经授权访问的行为将被记录，并可能导致法律行动。" & vbLf & vbLf & "  监控与记录：为了确保系统的安全性和合规性，您的活动可能会被监控和记录。这些记录可能用于内部审计、故障排除及安全审查。" & vbLf & vbLf & "  隐私保护：我们将按照适用的法律法规保护您的个人数据。有关更多信息，请参阅我们的隐私政策。" & vbLf & vbLf & "  法律责任：违反本系统使用条款的行为将受到相应的法律追究。" & vbLf & vbLf & "  请勾选下方的复选框以确认您已阅读并理解以上所有条款。"
            Label1.Text = "勾选""同意""后，您可以继续登录并输入密码。"
            CheckBox1.Text = "我已阅读并同意上述条款"
        ElseIf Language = _Language.繁体中文 Then
            OK.Text = "確定(&O)"
            Cancel.Text = "取消(&C)"
            GroupBox1.Text = "系統使用條款與隱私聲明"
            Me.Text = GroupBox1.Text
            Label2.Text = "尊敬的用戶，" & vbLf & vbLf & "  歡迎使用我們的監控系統。在開始使用本系統之前，請您仔細閱讀以下條款和隱私聲明。通過使用本系統，即表示您同意遵守這些條款，並接受我們對您的活動進行監控和記錄。如果您不同意下列任何條款，請勿使用本系統。" & vbLf & vbLf & "  授權訪問：本系統僅限於授權人員訪問。所有試圖未經授權訪問的行為將被記錄，並可能導致法律行動。" & vbLf & vbLf & "  監控與記錄：為了確保系統的安全性和合規性，您的活動可能會被監控和記錄。這些記錄可能用於內部審計、故障排除及安全審查。" & vbLf & "  隱私保護：我們將按照適用的法律法規保護您的個人數據。有關更多信息，請參閱我們的隱私政策。" & vbLf & vbLf & "  法律責任：違反本系統使用條款的行為將受到相應的法律追究。" & vbLf & vbLf & "  請勾選下方的複選框以確認您已閱讀並理解以上所有條款。"
            Label1.Text = "勾選""同意""後，您可以繼續登錄並輸入密碼。"
            CheckBox1.Text = "我已閱讀並同意上述條款"
        Else
            OK.Text = "Ok(&O)"
            Cancel.Text = "Cancel(&C)"
            GroupBox1.Text = "System Terms of Use and Privacy Statement"
            Me.Text = GroupBox1.Text
            Label2.Text = "Dear User," & vbLf & "  Welcome to our monitoring system. Before using this system, please carefully read the following terms and privacy statement. By using this system, you agree to comply with these terms and accept that your activities may be monitored and recorded by us. If you do not agree to any of the following terms, please do not use this system." & vbLf & "  Authorized Access: This system is only accessible to authorized personnel. Any unauthorized access attempts will be logged and may result in legal action." & vbLf & "  Monitoring and Recording: To ensure system security and compliance, your activities may be monitored and recorded. These records may be used for internal audits, troubleshooting, and security reviews." & vbLf & "  Privacy Protection: We will protect your personal data in accordance with applicable laws and regulations. For more information, please refer to our privacy policy." & vbLf & "  Legal Liability: Violations of these system terms of use will be subject to appropriate legal action." & vbLf & "  Please check the checkbox below to confirm that you have read and understood all the above terms."
            Label1.Text = "After checking 'Agree', you may proceed to log in and enter your password."
            CheckBox1.Text = "I have read and agree to the above terms"
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Writes the shared Language value rather than a field of this form, so the choice
        ' outlasts this dialog and is what Linguister reads.
        Language = ComboBox2.SelectedIndex
        Linguister()
    End Sub
End Class
