''' <summary>
''' The curve editor of an analog input (opened by Frm_Sensor's Button1): the eight points
''' AI X1..X8 / Y1..Y8 of BigConfig_1650 from CurveDefine.Curve_Pro_BaseX / _BaseY, shown as a
''' table and a line. OK stores them (each X no smaller than the one before).
''' </summary>
Public Class Frm_curve
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As New DataGridView
    Friend WithEvents PictureBox1 As New PictureBox
    Friend WithEvents OK_Button As New Button
    Friend WithEvents Cancel_Button As New Button

    ''' <summary>
    ''' The caption is read from CurveDefine once, here, so CurveDefine must hold the chosen curve
    ''' before the form is constructed.
    ''' </summary>
    Public Sub New()
        Me.Text = CurveDefine.Curve_Caption & " " & CurveDefine.Curve_Name
        Me.ClientSize = New Size(560, 330)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        DataGridView1.SetBounds(8, 8, 220, 280)
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.RowHeadersVisible = False
        DataGridView1.ColumnCount = 3
        DataGridView1.Columns(0).HeaderText = "#"
        DataGridView1.Columns(0).ReadOnly = True
        DataGridView1.Columns(0).Width = 30
        DataGridView1.Columns(1).HeaderText = "X"
        DataGridView1.Columns(1).Width = 90
        DataGridView1.Columns(2).HeaderText = "Y"
        DataGridView1.Columns(2).Width = 90
        PictureBox1.SetBounds(236, 8, 316, 280)
        PictureBox1.BorderStyle = BorderStyle.FixedSingle
        PictureBox1.BackColor = Color.White
        OK_Button.SetBounds(384, 296, 80, 26)
        OK_Button.Text = "OK"
        Cancel_Button.SetBounds(472, 296, 80, 26)
        Cancel_Button.Text = GetLanString(0, {"取消"}, {"取消"}, {"Cancel"})
        ' Cancel closes the dialog without touching BigConfig_1650; only OK writes the points
        ' back.
        Cancel_Button.DialogResult = DialogResult.Cancel
        Me.Controls.AddRange(New Control() {DataGridView1, PictureBox1, OK_Button, Cancel_Button})
        Me.AcceptButton = OK_Button
        Me.CancelButton = Cancel_Button
    End Sub

    Private Sub Frm_curve_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        DataGridView1.Rows.Clear()
        ' Row i shows the words at Curve_Pro_BaseX + i and Curve_Pro_BaseY + i, the same offsets
        ' OK writes back to.
        For i As Integer = 0 To 7
            DataGridView1.Rows.Add(i + 1, BigConfig_1650.ConfigList(CurveDefine.Curve_Pro_BaseX + i).IndataValue,
                                   BigConfig_1650.ConfigList(CurveDefine.Curve_Pro_BaseY + i).IndataValue)
        Next
    End Sub

    ''' <summary>
    ''' Val reads only the leading number of the text, so an empty or non-numeric cell counts as 0
    ''' and "12abc" as 12.
    ''' </summary>
    Private Function Cell(ByVal r As Integer, ByVal c As Integer) As Integer
        Return CInt(Val(CStr(DataGridView1(c, r).Value)))
    End Function

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' Redraws the line after each edited cell, so the picture follows the table before OK.
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>The points as a line, scaled to the box.</summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBox1.Paint
        ' Paint can run before Load has added the eight rows.
        If DataGridView1.Rows.Count < 8 Then Exit Sub
        ' The maxima start at 1, so the scaling below never divides by zero even when every value
        ' is 0.
        Dim maxX As Integer = 1, maxY As Integer = 1
        For i As Integer = 0 To 7
            maxX = Math.Max(maxX, Cell(i, 1))
            maxY = Math.Max(maxY, Cell(i, 2))
        Next
        Dim w As Integer = PictureBox1.ClientSize.Width - 20, h As Integer = PictureBox1.ClientSize.Height - 20
        DisCurve.Points = New Point(7) {}
        For i As Integer = 0 To 7
            ' Y is flipped because screen Y grows downward; for example, with w = 300, maxX = 1000
            ' and X = 500, the point lands at 10 + 500 * 300 \ 1000 = 160.
            DisCurve.Points(i) = New Point(10 + Cell(i, 1) * w \ maxX, 10 + h - Cell(i, 2) * h \ maxY)
        Next
        e.Graphics.DrawLines(Pens.Blue, DisCurve.Points)
        For Each p In DisCurve.Points
            e.Graphics.FillEllipse(Brushes.Red, p.X - 3, p.Y - 3, 6, 6)
        Next
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        For i As Integer = 1 To 7
            ' Equal X values pass; only a decrease stops the save, and Y is not checked.
            If Cell(i, 1) < Cell(i - 1, 1) Then
                MsgBox(Info(info_Text.该点的坐标不能小于前一个坐标点), MsgBoxStyle.Exclamation, Info(info_Text.提示))
                Exit Sub
            End If
        Next
        For i As Integer = 0 To 7
            ' Values are clamped to 0..65535 so CUShort cannot overflow; a negative cell is stored
            ' as 0.
            BigConfig_1650.ConfigList(CurveDefine.Curve_Pro_BaseX + i).IndataValue = CUShort(Math.Max(0, Math.Min(65535, Cell(i, 1))))
            BigConfig_1650.ConfigList(CurveDefine.Curve_Pro_BaseY + i).IndataValue = CUShort(Math.Max(0, Math.Min(65535, Cell(i, 2))))
        Next
        ' Setting DialogResult closes the modal dialog; this is reached only after every X has
        ' passed the order check.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
