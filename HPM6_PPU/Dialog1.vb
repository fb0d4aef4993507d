''' <summary>
''' The result of a compare (ComCmd.CompareConfig): every register whose value on the PC differs
''' from the controller's, from NorleNix.Common.AddrValue, PCValue and CtrlValue.
''' </summary>
Public Class Dialog1
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As New DataGridView
    Friend WithEvents OK_Button As New Button

    Public Sub New()
        Me.Text = Info(ParaSet_HPM6_PPU.info_Text.提示)
        Me.ClientSize = New Size(460, 360)
        Me.StartPosition = FormStartPosition.CenterScreen
        DataGridView1.SetBounds(8, 8, 444, 310)
        DataGridView1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.ReadOnly = True
        DataGridView1.ColumnCount = 3
        ' Each table holds one entry, so index 0 picks the header in the chosen language (Chinese
        ' for both Chinese settings, English otherwise).
        DataGridView1.Columns(0).HeaderText = GetLanString(0, {"地址"}, {"地址"}, {"Address"})
        DataGridView1.Columns(1).HeaderText = "PC"
        DataGridView1.Columns(2).HeaderText = GetLanString(0, {"控制器"}, {"控制器"}, {"Controller"})
        OK_Button.SetBounds(372, 326, 80, 26)
        OK_Button.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        OK_Button.Text = "OK"
        Me.Controls.Add(DataGridView1)
        Me.Controls.Add(OK_Button)
        ' Pressing Enter clicks OK, which closes the dialog.
        Me.AcceptButton = OK_Button
    End Sub

    Private Sub Dialog1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The grid is emptied first so it shows only the current compare result.
        DataGridView1.Rows.Clear()
        ' PCValue and CtrlValue are read at the same index as AddrValue, so each must hold at
        ' least AddrValue.Count entries; one row per differing register.
        For i As Integer = 0 To NorleNix.Common.AddrValue.Count - 1
            DataGridView1.Rows.Add(NorleNix.Common.AddrValue(i), NorleNix.Common.PCValue(i), NorleNix.Common.CtrlValue(i))
        Next
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
