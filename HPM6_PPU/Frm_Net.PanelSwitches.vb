' Keeps two panels' enabled state in step with two check boxes: ticking a box enables its panel,
' clearing it disables it.
Partial Public Class Frm_Net
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

    Private Sub CheckBox81_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox81.CheckedChanged
        ' The panel updates only when the box's state changes, so its starting state is not set
        ' here.
        Panel15.Enabled = CheckBox81.Checked
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel6.Enabled = CheckBox1.Checked
    End Sub

End Class
