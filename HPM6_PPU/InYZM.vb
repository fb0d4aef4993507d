' Verification-code dialog. On load, a four-character code is generated into yzmText and drawn
' into PictureBox1, and OK closes with DialogResult.OK only when the typed text equals that code,
' ignoring case. A wrong entry shows the retry label and replaces both the code and the image, so
' each code gets a single try. Clicking the picture replaces them the same way, and typing again
' hides the label.
Imports HPM6_PPU.Common_HPM6_PPU.Common_HPM6_PPU
Imports HPM6_PPU.Define_HPM6_PPU

Public Class InYZM
    ''' <summary>
    ''' Holds the code currently drawn in PictureBox1. Every regeneration overwrites it together
    ''' with the image, so the two stay paired.
    ''' </summary>
    Dim yzmText As String = ""
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Ordinal comparison ignoring case, so abcd matches ABCD. Leading or trailing spaces are
        ' not trimmed and make the entry fail.
        If String.Equals(yzmText, PasswordTextBox.Text, System.StringComparison.OrdinalIgnoreCase) Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

            Me.Close()
        Else
            Label1.Visible = True
            yzmText = Generate.GenerateRandomCode(4)
            ' The old image is kept aside and disposed only after the new one is assigned, so the
            ' picture box is not left showing a disposed image.
            Dim oldImage As System.Drawing.Image = PictureBox1.Image
            PictureBox1.Image = Generate.GenerateCaptchaImage(yzmText)
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub InPW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        yzmText = Generate.GenerateRandomCode(4)
        PictureBox1.Image = Generate.GenerateCaptchaImage(yzmText)
    End Sub

    Private Sub Linguister()
        If (NorleNix.Common.Language = NorleNix.Common._Language.简体中文) Then
            Me.PasswordLabel.Text = "输入验证码(点击图片可刷新)："
            Me.OK.Text = "确定(&O)"
            Me.Cancel.Text = "取消(&C)"
            Me.Text = "输入密码"
            Me.Label1.Text = "请重新输入！"
        ElseIf (NorleNix.Common.Language = NorleNix.Common._Language.繁体中文) Then
            Me.PasswordLabel.Text = "輸入驗證碼(點擊圖片可刷縣)："
            Me.OK.Text = "確定(&O)"
            Me.Cancel.Text = "取消(&C)"
            Me.Text = "輸入密碼"
            Me.Label1.Text = "請重新輸入！"
        Else
            Me.PasswordLabel.Text = "Input verification code (click the image to refresh)"
            Me.OK.Text = "Ok(&O)"
            Me.Cancel.Text = "Cancel(&C)"
            Me.Text = "Input Password"
            Me.Label1.Text = "Please re-enter!"
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Same regeneration as after a failed OK, but the retry label is left as it is.
        yzmText = Generate.GenerateRandomCode(4)
        Dim oldImage As System.Drawing.Image = PictureBox1.Image
        PictureBox1.Image = Generate.GenerateCaptchaImage(yzmText)
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    Private Sub PasswordTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordTextBox.TextChanged
        ' Any edit hides the retry message that a failed OK shows.
        Label1.Visible = False
    End Sub
End Class
