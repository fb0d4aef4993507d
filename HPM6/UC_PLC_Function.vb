''' <summary>
''' One programmable function row of Frm_PLC_Function: its function (ComboBox1), polarity
''' (ComboBox2), action (ComboBox3), range (ComboBox4), delay (TrackBar1) and display text
''' (TextBox1), captioned by Label1 to Label6.
''' </summary>
Public Class UC_PLC_Function
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' In Visual Basic, each name in a Dim list with As New gets its own instance. The combo boxes
    ''' are laid out here, and their items are filled by the caller.
    ''' </summary>
    Public ComboBox1, ComboBox2, ComboBox3, ComboBox4 As New ComboBox
    Public TextBox1, TextBox2 As New TextBox
    Public CheckBox1, CheckBox2 As New CheckBox
    Public TrackBar1 As New TrackBar
    Public Label1, Label2, Label3, Label4, Label5, Label6 As New Label
    Private WithEvents LblName As New Label
    Private LblDelay As New Label
    Private _FunName As String = ""

    ''' <summary>The function's number, shown at the left of the row.</summary>
    Public Property FunName() As String
        Get
            Return _FunName
        End Get
        Set(ByVal value As String)
            _FunName = value
            ' The setter writes the label at once, so the shown number always matches FunName.
            LblName.Text = value
        End Set
    End Property

    Public Sub New()
        Me.Size = New Size(750, 137)
        Me.BorderStyle = BorderStyle.FixedSingle
        LblName.SetBounds(4, 4, 30, 20)
        LblName.Font = New Font("宋体", 12.0!, FontStyle.Bold)
        Controls.Add(LblName)
        Dim y As Integer = 8
        ' Labels and combo boxes alternate in one Object array so the loop can place four pairs in
        ' a 2x2 grid. The column is i Mod 2 (shifted 360 pixels) and the row is i \ 2 (shifted
        ' 32). For example, i = 3 puts the label at (400, 40) and the combo box at (484, 40).
        Dim pairs() As Object = {Label1, ComboBox1, Label2, ComboBox2, Label3, ComboBox3, Label4, ComboBox4}
        For i As Integer = 0 To 3
            Dim lbl As Label = pairs(i * 2)
            Dim cbo As ComboBox = pairs(i * 2 + 1)
            lbl.SetBounds(40 + (i Mod 2) * 360, y + (i \ 2) * 32, 80, 20)
            lbl.TextAlign = ContentAlignment.MiddleRight
            cbo.SetBounds(124 + (i Mod 2) * 360, y + (i \ 2) * 32, 230, 22)
            ' DropDownList lets the user choose only listed items, so an index always maps to a
            ' table entry.
            cbo.DropDownStyle = ComboBoxStyle.DropDownList
            Controls.Add(lbl)
            Controls.Add(cbo)
        Next
        Label5.SetBounds(40, 76, 80, 20)
        Label5.TextAlign = ContentAlignment.MiddleRight
        TextBox1.SetBounds(124, 76, 230, 22)
        Label6.SetBounds(400, 76, 80, 20)
        Label6.TextAlign = ContentAlignment.MiddleRight
        TrackBar1.SetBounds(484, 70, 190, 45)
        TrackBar1.Minimum = 0
        ' The delay runs from 0 to 3600 seconds, with a tick every 300 seconds.
        TrackBar1.Maximum = 3600
        TrackBar1.TickFrequency = 300
        LblDelay.SetBounds(676, 76, 66, 20)
        ' The captions default to English; the caller may overwrite them.
        Label1.Text = "Function"
        Label2.Text = "Polarity"
        Label3.Text = "Action"
        Label4.Text = "Alarm"
        Label5.Text = "LCD Display"
        Label6.Text = "Delay"
        Controls.AddRange(New Control() {Label5, TextBox1, Label6, TrackBar1, LblDelay})
        ' Shows the value with an "s" suffix. ValueChanged does not fire for the initial 0, so the
        ' caption is set to "0s" separately.
        AddHandler TrackBar1.ValueChanged, Sub() LblDelay.Text = TrackBar1.Value & "s"
        AddHandler TextBox1.Enter, AddressOf TextBox1_Enter
        LblDelay.Text = "0s"
    End Sub

    ''' <summary>The grey prompt text clears when the box is entered.</summary>
    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As EventArgs)
        ' Only text in exactly this grey counts as the prompt. User text is black and is kept, so
        ' whoever sets the prompt must use this colour.
        If TextBox1.ForeColor = Color.FromArgb(124, 124, 124) Then
            TextBox1.Text = ""
            TextBox1.ForeColor = Color.Black
        End If
    End Sub
End Class
