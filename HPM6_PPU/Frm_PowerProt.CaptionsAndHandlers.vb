''' <summary>
''' Captions of the power-protection page, and the handlers that the page's boxes and values use:
''' each protection's enable box enables its panel (as Frm_Load's boxes do), and each percentage
''' shows its kW or kvar value from the rated power (BigConfig_1350 words 2 and 3), as Frm_Load's
''' EditConfig_9 does.
''' </summary>
Partial Public Class Frm_PowerProt

    Private Sub Linguister()
        Dim L As Integer = NorleNix.Common.Language
        Dim T = Function(c As String, tw As String, en As String) If(L = 0, c, If(L = 2, tw, en))
        ' Technician (BigConfig_5000) and operator (BigConfig_5500) boxes, as WriteValue pairs them.
        For Each cb In New CheckBox() {CheckBox20, CheckBox22, CheckBox24, CheckBox26, CheckBox28, CheckBox30, CheckBox37, CheckBox39, CheckBox53, CheckBox55, CheckBox57, CheckBox59}
            cb.Text = T("技术员", "技術員", "Technician")
        Next
        For Each cb In New CheckBox() {CheckBox19, CheckBox21, CheckBox23, CheckBox25, CheckBox27, CheckBox29, CheckBox38, CheckBox40, CheckBox54, CheckBox56, CheckBox58, CheckBox60}
            cb.Text = T("操作员", "操作員", "Operator")
        Next
        ' Bits 1 and 2 of each protection's first word (ReadValue's second and third box).
        For Each cb In New CheckBox() {CheckBox2, CheckBox6, CheckBox9, CheckBox12, CheckBox15, CheckBox18, CheckBox33, CheckBox36, CheckBox43, CheckBox46, CheckBox49, CheckBox52}
            cb.Text = T("自动应答", "自動應答", "Auto Answer")
        Next
        For Each cb In New CheckBox() {CheckBox3, CheckBox5, CheckBox8, CheckBox11, CheckBox14, CheckBox17, CheckBox32, CheckBox35, CheckBox42, CheckBox45, CheckBox48, CheckBox51}
            cb.Text = T("报警自锁", "報警自鎖", "Latch")
        Next
        For Each cb In New CheckBox() {CheckBox1, CheckBox4, CheckBox7, CheckBox10, CheckBox13, CheckBox16, CheckBox31, CheckBox34, CheckBox41, CheckBox44, CheckBox47, CheckBox50}
            cb.Text = T("使能", "使能", "Enable")
        Next
        ' Each protection's pair of labels: the odd one beside its range box, the even one beside its
        ' action box (Label1/Label2 for the first protection).
        Dim lbls() As Label = {Label1, Label2, Label3, Label4, Label5, Label6, Label7, Label8, Label9, Label10, Label11, Label12, Label13, Label14, Label15, Label16, Label17, Label18, Label19, Label20, Label21, Label22, Label23, Label24}
        For k As Integer = 0 To lbls.Length - 1
            lbls(k).Text = If(k Mod 2 = 0, T("有效范围", "有效範圍", "Range"), T("报警类型", "報警類型", "Action"))
        Next
        Me.Text = T("功率保护", "功率保護", "Power Protection")
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox1.CheckedChanged
        Panel4.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox4.CheckedChanged
        Panel2.Enabled = CheckBox4.Checked
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox7.CheckedChanged
        Panel5.Enabled = CheckBox7.Checked
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox10.CheckedChanged
        Panel6.Enabled = CheckBox10.Checked
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox13.CheckedChanged
        Panel7.Enabled = CheckBox13.Checked
    End Sub

    Private Sub CheckBox16_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox16.CheckedChanged
        Panel8.Enabled = CheckBox16.Checked
    End Sub

    Private Sub CheckBox50_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox50.CheckedChanged
        Panel17.Enabled = CheckBox50.Checked
    End Sub

    ''' <summary>
    ''' Tenths of a percent of the rated active power: 250 with 500 kW rated shows "25.0%(125kW)".
    ''' </summary>
    Private Sub EditConfig_kW_CValueChange(ByVal sender As Object, ByVal e As EventArgs) Handles EditConfig_2.CValueChange, EditConfig_4.CValueChange, EditConfig_6.CValueChange, EditConfig_7.CValueChange, EditConfig_9.CValueChange, EditConfig_10.CValueChange, EditConfig_12.CValueChange
        Dim Temp As UserControl.EditConfig_ = sender
        Temp.CView = Format(Temp.CValue / 10, "0.0") & "%(" & NorleNix.SharedFun.GetDoubleNum((BigConfig_1350.ConfigList(2).IndataValue * Temp.CValue) / 1000, 1, NorleNix.SharedFun.Add_Cut.Cut) & "kW)"
    End Sub

    ''' <summary>
    ''' Tenths of a percent of the rated reactive power: 250 with 300 kvar rated shows "25.0%(75kvar)".
    ''' </summary>
    Private Sub EditConfig_kvar_CValueChange(ByVal sender As Object, ByVal e As EventArgs) Handles EditConfig_31.CValueChange, EditConfig_33.CValueChange, EditConfig_34.CValueChange, EditConfig_36.CValueChange
        Dim Temp As UserControl.EditConfig_ = sender
        Temp.CView = Format(Temp.CValue / 10, "0.0") & "%(" & NorleNix.SharedFun.GetDoubleNum((BigConfig_1350.ConfigList(3).IndataValue * Temp.CValue) / 1000, 1, NorleNix.SharedFun.Add_Cut.Cut) & "kvar)"
    End Sub
End Class
