''' <summary>
''' A drop-down check list: TextBox1 shows the checked items joined by commas, and Value holds one
''' bit per item (bit i set when item i is checked).
''' </summary>
Public Class CboChkList
    Inherits System.Windows.Forms.UserControl

    Public WithEvents TextBox1 As New TextBox
    Private WithEvents BtnDrop As New Button
    Private WithEvents ChkList As New CheckedListBox
    Private _Value As UInteger

    Public Sub New()
        Me.Size = New Size(200, 22)
        TextBox1.ReadOnly = True
        TextBox1.SetBounds(0, 0, 178, 22)
        TextBox1.Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
        BtnDrop.SetBounds(178, 0, 22, 22)
        BtnDrop.Anchor = AnchorStyles.Right Or AnchorStyles.Top
        BtnDrop.Text = "▼"
        ChkList.CheckOnClick = True
        ChkList.Visible = False
        Controls.Add(TextBox1)
        Controls.Add(BtnDrop)
    End Sub

    Public Property Value() As UInteger
        Get
            Return _Value
        End Get
        Set(ByVal v As UInteger)
            _Value = v
            For i As Integer = 0 To ChkList.Items.Count - 1
                ' Bits 0 to 31 map to items 0 to 31, and any later item is left unchecked. For
                ' example, v = 5 checks items 0 and 2.
                ChkList.SetItemChecked(i, i < 32 AndAlso ((v >> i) And 1UI) = 1UI)
            Next
            ShowText()
        End Set
    End Property

    Public Sub AddRangeItem(ByVal items() As String)
        ChkList.Items.AddRange(items)
        ' Reapplies the stored bits so newly added items show the checks Value already holds.
        Value = _Value
    End Sub

    Public Sub ClearItems()
        ChkList.Items.Clear()
        _Value = 0
        TextBox1.Text = ""
    End Sub

    Public Sub HideCheckedListBox()
        If ChkList.Visible Then
            ChkList.Visible = False
            ' While open, the list lives in the form's Controls, so closing it also takes it out
            ' of there.
            If ChkList.Parent IsNot Nothing Then ChkList.Parent.Controls.Remove(ChkList)
        End If
    End Sub

    Private Sub ShowText()
        Dim s As New List(Of String)
        For i As Integer = 0 To ChkList.Items.Count - 1
            If ChkList.GetItemChecked(i) Then s.Add(ChkList.Items(i).ToString)
        Next
        TextBox1.Text = String.Join(",", s)
    End Sub

    ''' <summary>The list opens below the box, on the form, so it is not clipped by this control.</summary>
    Private Sub BtnDrop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDrop.Click, TextBox1.Click
        If ChkList.Visible Then
            HideCheckedListBox()
            Exit Sub
        End If
        Dim frm = Me.FindForm()
        If frm Is Nothing Then Exit Sub
        ' Maps this control's bottom-left corner from the parent's coordinates, through the
        ' screen, into the form's client coordinates, so the list opens just under the box.
        Dim pt = frm.PointToClient(Me.Parent.PointToScreen(New Point(Me.Left, Me.Bottom)))
        ' The height is 20 plus 18 per item, capped at 240. For example, 5 items give 110, and 13
        ' or more give 240.
        ChkList.SetBounds(pt.X, pt.Y, Me.Width, Math.Min(20 + ChkList.Items.Count * 18, 240))
        frm.Controls.Add(ChkList)
        ChkList.Visible = True
        ChkList.BringToFront()
    End Sub

    Private Sub ChkList_ItemCheck(ByVal sender As Object, ByVal e As ItemCheckEventArgs) Handles ChkList.ItemCheck
        ' Items past index 31 have no bit in the UInteger, so they leave _Value unchanged.
        If e.Index >= 32 Then Exit Sub
        If e.NewValue = CheckState.Checked Then
            _Value = _Value Or (1UI << e.Index)
        Else
            _Value = _Value And Not (1UI << e.Index)
        End If
        ' ItemCheck fires before the new check state is stored, so ShowText is queued to run after
        ' it and then reads the updated state.
        Me.BeginInvoke(New MethodInvoker(AddressOf ShowText))
    End Sub
End Class
