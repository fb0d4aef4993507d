''' <summary>
''' Asked before a configuration write: OK goes on with the write, Cancel stops it.
''' </summary>
Public Class FrmCompareDialog
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents OK_Button As New Button
    Friend WithEvents Cancel_Button As New Button

    Public Sub New()
        Me.Text = Info(ParaSet_HPM6_PPU.info_Text.警告)
        Me.ClientSize = New Size(380, 130)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Label1.SetBounds(12, 12, 356, 60)
        Label1.Text = Info(ParaSet_HPM6_PPU.info_Text.确认将配置写入模块_非专业人员请勿操作)
        OK_Button.SetBounds(196, 90, 80, 26)
        OK_Button.Text = "OK"
        ' Setting DialogResult makes a click close the form when it is opened with ShowDialog, and
        ' returns OK to the caller with no Click handler.
        OK_Button.DialogResult = DialogResult.OK
        ' The button ends at 288 + 80 = 368, leaving the same 12-pixel margin as the label inside
        ' the 380-pixel client width.
        Cancel_Button.SetBounds(288, 90, 80, 26)
        Cancel_Button.Text = GetLanString(0, {"取消"}, {"取消"}, {"Cancel"})
        Cancel_Button.DialogResult = DialogResult.Cancel
        Me.Controls.AddRange(New Control() {Label1, OK_Button, Cancel_Button})
        ' Enter then clicks OK and Esc clicks Cancel, so either key closes the dialog with its
        ' button's result.
        Me.AcceptButton = OK_Button
        Me.CancelButton = Cancel_Button
    End Sub
End Class
