''' <summary>
''' Changes the ID of a label of FirstCtrl's rows. The label comes in Define_HPM6_PPU.LStr (its
''' text) and LID ("row index-ID"); OK hands the new "row index-ID" back in LID, Delete answers
''' DialogResult.No (the caller removes the label).
''' </summary>
Public Class Frm_ID
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDown1 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As New System.Windows.Forms.Button
    Friend WithEvents Button2 As New System.Windows.Forms.Button
    Friend Label1 As New System.Windows.Forms.Label

    Public Sub New()
        Dim zh As Boolean = NorleNix.Common.Language <> NorleNix.Common._Language.英文
        Text = "ID"
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        MaximizeBox = False
        MinimizeBox = False
        ClientSize = New System.Drawing.Size(230, 80)
        Label1.SetBounds(10, 12, 110, 20)
        Label1.Text = Define_HPM6_PPU.LStr
        NumericUpDown1.SetBounds(125, 10, 90, 21)
        NumericUpDown1.Maximum = 15
        Dim parts() As String = (Define_HPM6_PPU.LID & "").Split("-"c)
        If parts.Length > 1 Then NumericUpDown1.Value = Math.Min(15, Math.Max(0, Val(parts(1))))
        Button1.SetBounds(10, 45, 95, 26) : Button1.Text = If(zh, "确定", "OK")
        Button2.SetBounds(120, 45, 95, 26) : Button2.Text = If(zh, "删除", "Delete")
        Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Button2.DialogResult = System.Windows.Forms.DialogResult.No
        Button2.Visible = Not Define_HPM6_PPU.UporDown
        AcceptButton = Button1
        Controls.AddRange(New System.Windows.Forms.Control() {Label1, NumericUpDown1, Button1, Button2})
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Define_HPM6_PPU.LID = (Define_HPM6_PPU.LID & "").Split("-"c)(0) & "-" & CInt(NumericUpDown1.Value)
    End Sub
End Class
