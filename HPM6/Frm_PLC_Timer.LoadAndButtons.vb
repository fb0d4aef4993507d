Partial Public Class Frm_PLC_Timer
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        AddHandler TabControl1.SelectedIndexChanged, AddressOf TabControl1_SelectedIndexChanged
        AddHandler TabControl1.Selecting, AddressOf TabControl1_Selecting
    End Sub

    ''' <summary>
    ''' Builds the row arrays from the columns of Panel1, top to bottom: names (x 28), delays
    ''' (x 152) with their units (x 262), output times (x 300) and modes (x 447); fills the mode lists
    ''' and shows page 1.
    ''' </summary>
    Private Sub Frm_PLC_Timer_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim Column = Function(x As Integer) Panel1.Controls.Cast(Of Control)().Where(Function(c) c.Left = x AndAlso c.Top > 40).OrderBy(Function(c) c.Top).ToArray()
        lblNames = Column(28).OfType(Of Label)().ToArray()
        nums = Column(152).OfType(Of NumericUpDown)().ToArray()
        lblUnits = Column(262).OfType(Of Label)().ToArray()
        numsSecond = Column(300).OfType(Of NumericUpDown)().ToArray()
        coms = Column(447).OfType(Of ComboBox)().ToArray()
        For i As Integer = 0 To 19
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
