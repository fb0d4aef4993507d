''' <summary>
''' The presets of the 20 PLC counters: counter i keeps its preset in PLC_Counter_Data(2i) (low
''' byte) and (2i+1) (high byte). OK stores the values, Cancel leaves them.
''' </summary>
Public Class Frm_PLC_Counter
    Inherits System.Windows.Forms.Form

    Friend nums(19) As NumericUpDown
    Friend lblNames(19) As Label
    Friend WithEvents Button1 As New Button
    Friend WithEvents Button2 As New Button

    Public Sub New()
        Me.ClientSize = New Size(460, 330)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        For i As Integer = 0 To 19
            lblNames(i) = New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleRight}
            ' Counters 1–10 fill the left column and 11–20 the right one, 225 px further over,
            ' with rows 27 px apart: index 12 lands at x 235, y 64.
            lblNames(i).SetBounds(10 + (i \ 10) * 225, 10 + (i Mod 10) * 27, 90, 22)
            ' The 0–65535 range keeps every preset within the two bytes WriteValue splits it into.
            nums(i) = New NumericUpDown With {.Minimum = 0, .Maximum = 65535}
            nums(i).SetBounds(104 + (i \ 10) * 225, 10 + (i Mod 10) * 27, 100, 22)
            Controls.Add(lblNames(i))
            Controls.Add(nums(i))
        Next
        Button1.SetBounds(260, 292, 90, 28)
        Button2.SetBounds(360, 292, 90, 28)
        Controls.Add(Button1)
        Controls.Add(Button2)
        Me.AcceptButton = Button1
        Me.CancelButton = Button2
    End Sub

    Private Sub Frm_PLC_Counter_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = GetLanString(0, {"计数器"}, {"計數器"}, {"Counter"})
        Button1.Text = GetLanString(0, {"确定"}, {"確定"}, {"OK"})
        Button2.Text = GetLanString(0, {"取消"}, {"取消"}, {"Cancel"})
        For i As Integer = 0 To 19
            lblNames(i).Text = GetLanString(0, {"计数器"}, {"計數器"}, {"Counter "}) & (i + 1)
        Next
        ' ReadValue runs on every Load, so reopening the dialog shows the stored presets rather
        ' than unsaved edits.
        ReadValue()
    End Sub

    Private Sub ReadValue()
        For i As Integer = 0 To 19
            ' The high byte is widened to Integer before the shift, so bytes 200 and 1 give 200 +
            ' 256 = 456.
            nums(i).Value = PLC_Counter_Data(i * 2) + (CInt(PLC_Counter_Data(i * 2 + 1)) << 8)
        Next
    End Sub

    Private Sub WriteValue()
        For i As Integer = 0 To 19
            Dim v As Integer = CInt(nums(i).Value)
            ' A preset of 1000 stores 232 here and 3 in the high byte.
            PLC_Counter_Data(i * 2) = CByte(v And &HFF)
            PLC_Counter_Data(i * 2 + 1) = CByte(v >> 8)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        WriteValue()
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' WriteValue is skipped, so PLC_Counter_Data keeps the values it had before the dialog
        ' opened.
        DialogResult = DialogResult.Cancel
        Close()
    End Sub
End Class
