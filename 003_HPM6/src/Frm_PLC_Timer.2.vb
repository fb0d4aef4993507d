Partial Public Class Frm_PLC_Timer
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        AddHandler TabControl1.SelectedIndexChanged, AddressOf TabControl1_SelectedIndexChanged
        AddHandler TabControl1.Selecting, AddressOf TabControl1_Selecting
    End Sub

    ''' <summary>
    ''' Builds the row arrays (row i: Label i+1, delay NumericUpDown i+1 with unit Label i+21, output
    ''' time NumericUpDown 40-i, mode ComboBox i+1), fills the mode lists and shows page 1.
    ''' </summary>
    Private Sub Frm_PLC_Timer_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim ctl = Function(name As String) Panel1.Controls.Find(name, True)(0)
        ReDim nums(19), numsSecond(19), coms(19), lblNames(19), lblUnits(19)
        For i As Integer = 0 To 19
            nums(i) = ctl("NumericUpDown" & (i + 1))
            numsSecond(i) = ctl("NumericUpDown" & (40 - i))
            coms(i) = ctl("ComboBox" & (i + 1))
            lblNames(i) = ctl("Label" & (i + 1))
            lblUnits(i) = ctl("Label" & (i + 21))
            coms(i).Items.Clear()
            If NorleNix.Common.Language = NorleNix.Common._Language.英文 Then
                coms(i).Items.AddRange(New Object() {"Once", "Cycle"})
            ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
                coms(i).Items.AddRange(New Object() {"單次", "循環"})
            Else
                coms(i).Items.AddRange(New Object() {"单次", "循环"})
            End If
        Next
        Current_pageNum = 0
        TabControl1.SelectedIndex = 0
        Linguister()
        ReadValue()
        isLoad = True
    End Sub

    ''' <summary>OK keeps the page shown (the other pages were kept when left).</summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        WriteValue()
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub
End Class
