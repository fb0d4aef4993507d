''' <summary>
''' Chooses the unit of a layout tile: type (0 main generator, 1 shaft generator, 2 shore
''' connection) and ID, handed back through Define_HPM6_PPU.mTypeIndex and mIDIndex (read by the
''' caller on OK). Delete answers DialogResult.No, which removes the tile.
''' </summary>
Public Class Frm_Selet
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox1 As New System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As New System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As New System.Windows.Forms.Button
    Friend WithEvents Button2 As New System.Windows.Forms.Button
    Friend WithEvents Button3 As New System.Windows.Forms.Button
    Friend Label1 As New System.Windows.Forms.Label
    Friend Label2 As New System.Windows.Forms.Label

    Public Sub New()
        ' Any language other than English gets the Chinese captions; the choice is made once, so
        ' the open dialog keeps its captions if the language changes later.
        Dim zh As Boolean = NorleNix.Common.Language <> NorleNix.Common._Language.英文
        Text = If(zh, "选择", "Select")
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        MaximizeBox = False
        MinimizeBox = False
        ClientSize = New System.Drawing.Size(270, 110)
        Label1.SetBounds(10, 12, 60, 20) : Label1.Text = If(zh, "类型", "Type")
        Label2.SetBounds(10, 42, 60, 20) : Label2.Text = "ID"
        ComboBox1.SetBounds(75, 10, 180, 21) : ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox2.SetBounds(75, 40, 180, 21) : ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' The item order fixes the index written to mTypeIndex: 0, 1 and 2 in the order listed.
        ComboBox1.Items.AddRange(If(zh, New Object() {"主发", "轴发", "岸电"}, New Object() {"DG", "SG", "SC"}))
        Button1.SetBounds(10, 75, 75, 26) : Button1.Text = If(zh, "确定", "OK")
        Button2.SetBounds(95, 75, 75, 26) : Button2.Text = If(zh, "删除", "Delete")
        Button3.SetBounds(180, 75, 75, 26) : Button3.Text = If(zh, "取消", "Cancel")
        ' With these DialogResult values and ShowDialog, each button closes the dialog and its
        ' value becomes the dialog's result.
        Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Button2.DialogResult = System.Windows.Forms.DialogResult.No
        Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        AcceptButton = Button1
        CancelButton = Button3
        Controls.AddRange(New System.Windows.Forms.Control() {Label1, Label2, ComboBox1, ComboBox2, Button1, Button2, Button3})
    End Sub

    ''' <summary>Shows the choice the caller put in Define_HPM6_PPU after creating the dialog.</summary>
    Private Sub Frm_Selet_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' A type outside 0-2 falls back to 0. Setting the index fires SelectedIndexChanged, which
        ' fills the ID list, so the next line needs this step to run first.
        ComboBox1.SelectedIndex = If(Define_HPM6_PPU.mTypeIndex >= 0 And Define_HPM6_PPU.mTypeIndex <= 2, Define_HPM6_PPU.mTypeIndex, 0)
        ' An ID past the list keeps the default 0. For example, ID 7 for a shaft generator, whose
        ' list holds only 0-3, shows as 0.
        If Define_HPM6_PPU.mIDIndex < ComboBox2.Items.Count Then ComboBox2.SelectedIndex = Define_HPM6_PPU.mIDIndex
    End Sub

    ''' <summary>Main generators carry IDs 0-15, shaft generators and shore connections 0-3.</summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ComboBox2.Items.Clear()
        For i As Integer = 0 To If(ComboBox1.SelectedIndex = 0, 15, 3)
            ComboBox2.Items.Add(CStr(i))
        Next
        ' Every type change resets the ID to 0, so the ID picked before the change is lost.
        ComboBox2.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Only OK copies the choice back. Delete and Cancel leave both shared values as they were.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Define_HPM6_PPU.mTypeIndex = ComboBox1.SelectedIndex
        Define_HPM6_PPU.mIDIndex = ComboBox2.SelectedIndex
    End Sub
End Class
