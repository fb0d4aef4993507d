''' <summary>
''' Lets the user build two rows of at most three labels by dragging Labels onto two flow panels,
''' then edit or delete them through a modal Frm_ID dialog. Each panel's DragEnter accepts only
''' Label data and creates the shared field l, which the matching DragDrop names, tags as
''' "position-ID" and adds to both the panel and DownList or UpList. A double-click passes the
''' label's Text and Tag to Frm_ID through Define_HPM6_PPU's LStr, LID and UporDown, reads the
''' edited LID back, and redraws the panel from its list. The lists exist only once the Load handler
''' has run.
''' </summary>
Public Class FirstCtrl

    ''' <summary>
    ''' Label created by the latest DragEnter on either panel and finished by the next DragDrop, so
    ''' a drop always uses whatever label that DragEnter built.
    ''' </summary>
    Dim l As Label
    Dim str As String
    ''' <summary>
    ''' True while down slot 0, 1 or 2 holds a label; set on drop from the panel count before the
    ''' add, and shifted left when btClick deletes a label.
    ''' </summary>
    Public FirstUse, SecondUse, ThiredUse As Boolean
    ''' <summary>
    ''' Type code of the label dropped into each up slot, as getDragType returns it: 1, 2, or 0 for
    ''' any other text.
    ''' </summary>
    Public UpFirstUse, UpSecondUse, UpThiredUse As UInt16
    Public indexNum As UInt16
    Public DownList As List(Of Label)
    Public UpList As List(Of Label)

    Public Sub New()
        InitializeComponent()
        Me.SuspendLayout()
        Me.Refresh()
        Me.ResumeLayout()
    End Sub

    '从外部添加Label到当前控件，我们可以使用拖放来实现，
    '当鼠标移入控件时，产生DragEnter事件，这里我们可以检查拖入的对象是否有自己想要的内容，设置是否具有放下效果。
    '设置放下效果后，当放下时，就会产生DragDrop事件。这里，我们添加自己想要的Label(显示拖放中的Label的Text属性)
    Private Sub FlowLayoutPanel1_DragEnter(ByVal sender As Object, _
    ByVal e As DragEventArgs) Handles FlowLayoutPanel1.DragEnter

        If Not e.Data.GetDataPresent(GetType(Windows.Forms.Label)) Then
            e.Effect = DragDropEffects.None
        Else
            e.Effect = DragDropEffects.Copy
            ' A fresh label on each DragEnter; DragDrop only sets its Text and Tag, so without
            ' this the previous drop's label would be reused.
            l = New Label
            With l
                .Location = New Point(10, 20)
                .AutoSize = False
                .ForeColor = Color.Blue
                .Font = New Font("宋体", 12)
            End With
        End If
    End Sub
    Private Sub FlowLayoutPanel1_DragDrop(ByVal sender As Object, _
 ByVal e As DragEventArgs) Handles FlowLayoutPanel1.DragDrop
        ' Any exception here is caught and ignored; the lines that can throw come before the add,
        ' so the label is then not added.
        Try
            ' Three labels at most: a drop onto a panel that already holds three is ignored.
            If FlowLayoutPanel1.Controls.Count > 2 Then
                Exit Sub
            End If
            Dim str = e.Data.GetData(GetType(Windows.Forms.Label)).Text
            If Not DownList.Count = 0 Then
                ' The new ID is one past the last label's ID, not the count: with tags "0-0" and
                ' "1-4" the new label reads "ID :5" and gets tag "2-5". VB's + turns the split
                ' string into a number before & joins the text.
                l.Text = str & "ID :" & DownList(DownList.Count - 1).Tag.ToString().Split("-")(1) + 1
                l.Tag = DownList.Count & "-" & DownList(DownList.Count - 1).Tag.ToString().Split("-")(1) + 1
            Else
                l.Text = str & "ID :" & "0"
                l.Tag = "0" & "-" & "0"
            End If
            ' These flags follow the panel count before the add. They are set only when the label
            ' is added below.
            If Not str = "主发" Then
                Exit Sub
            End If
            If FlowLayoutPanel1.Controls.Count = 0 Then
                FirstUse = True
            ElseIf FlowLayoutPanel1.Controls.Count = 1 Then
                SecondUse = True
            ElseIf FlowLayoutPanel1.Controls.Count = 2 Then
                ThiredUse = True
            End If
           
            If str = "主发" Then
                FlowLayoutPanel1.Controls.Add(l)
                DownList.Add(l)
                ' Each drop adds a new label, so each label gets this handler once.
                AddHandler l.DoubleClick, AddressOf btClick
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Opens Frm_ID for a down label; on OK it stores the edited tag, and on No it removes the
    ''' label and renumbers the rest.
    ''' </summary>
    Private Sub btClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim l1 As Label
        l1 = CType(sender, Label)
        Dim frm_1 As New Frm_ID
        Define_HPM6_PPU.LStr = l1.Text
        Define_HPM6_PPU.LID = l1.Tag
        Define_HPM6_PPU.UporDown = False
        Dim dr As DialogResult = frm_1.ShowDialog
        frm_1.Dispose()
        If dr = Windows.Forms.DialogResult.OK Then
            l1.Tag = Define_HPM6_PPU.LID
            ' The tag's first part is the label's position in DownList, so the edited tag is also
            ' written to that entry.
            DownList(CInt(Val(Define_HPM6_PPU.LID.ToString().Split("-")(0)))).Tag = Define_HPM6_PPU.LID
            FlowLayoutPanel1.Controls.Clear()
            For i As Integer = 0 To DownList.Count - 1
                Dim l As Label = DownList.Item(i)
                ' Keeps the text before the first ':' and appends the tag's ID, so "主发ID :1" with
                ' tag "1-7" becomes "主发ID :7".
                l.Text = l.Text.Split(":")(0) & ":" & DownList.Item(i).Tag.ToString().Split("-")(1)
                FlowLayoutPanel1.Controls.Add(l)
            Next

        ElseIf dr = Windows.Forms.DialogResult.No Then
            Dim selectNum As Integer = 0
            For i As Integer = 0 To DownList.Count - 1
                ' Matches on the whole Tag; if several match, the last one wins, and if none
                ' matches, selectNum stays 0.
                If DownList.Item(i).Tag = Define_HPM6_PPU.LID Then
                    selectNum = i
                End If
            Next
            If selectNum = 0 Then
                DownList.RemoveAt(0)
                If SecondUse = True Then
                    ' Removing index 0 from tags "0-0","1-3","2-5" leaves "1-3","2-5", which are
                    ' renumbered to "0-3","1-5"; the IDs themselves are kept.
                    DownList(0).Tag = "0-" & DownList(0).Tag.ToString().Split("-")(1)
                End If
                If ThiredUse = True Then
                    DownList(1).Tag = "1-" & DownList(1).Tag.ToString().Split("-")(1)
                End If
                ' The flags shift left with the list, so the emptied last slot is always the one
                ' cleared.
                FirstUse = SecondUse
                SecondUse = ThiredUse
                ThiredUse = False
            ElseIf selectNum = 1 Then
                DownList.RemoveAt(1)
                If ThiredUse = True Then
                    DownList(1).Tag = "1-" & DownList(1).Tag.ToString().Split("-")(1)
                End If
                SecondUse = ThiredUse
                ThiredUse = False
            ElseIf selectNum = 2 Then
                DownList.RemoveAt(2)
                ThiredUse = False
            End If
            ' The panel is rebuilt from DownList so that its order matches the renumbered tags.
            FlowLayoutPanel1.Controls.Clear()
            For i As Integer = 0 To DownList.Count - 1
                Dim l As Label = DownList.Item(i)
                l.Text = l.Text.Split(":")(0) & ":" & DownList.Item(i).Tag.ToString().Split("-")(1)
                FlowLayoutPanel1.Controls.Add(l)
            Next
        End If
    End Sub
    Private Sub FlowLayoutPanel2_DragEnter(ByVal sender As Object, _
      ByVal e As DragEventArgs) Handles FlowLayoutPanel2.DragEnter

        If Not e.Data.GetDataPresent(GetType(Windows.Forms.Label)) Then
            e.Effect = DragDropEffects.None
        Else
            e.Effect = DragDropEffects.Copy
            l = New Label
            With l
                .Location = New Point(10, 20)
                .AutoSize = False
                .ForeColor = Color.Blue
                .Font = New Font("宋体", 12)
            End With
        End If
    End Sub
    Private Sub FlowLayoutPanel2_DragDrop(ByVal sender As Object, _
        ByVal e As DragEventArgs) Handles FlowLayoutPanel2.DragDrop
        Dim UpdownType As UInt16
        If FlowLayoutPanel2.Controls.Count > 2 Then
            Exit Sub
        End If
        Dim str = e.Data.GetData(GetType(Windows.Forms.Label)).Text
        '唯一性问题解决完善,增加多实例控制
        l.Text = str & "ID:" & UpList.Count
        UpdownType = getDragType(str)
        ' The slot's type is recorded even for type 0, which the check below then refuses to add.
        If FlowLayoutPanel2.Controls.Count = 0 Then
            UpFirstUse = UpdownType
        ElseIf FlowLayoutPanel2.Controls.Count = 1 Then
            UpSecondUse = UpdownType
        ElseIf FlowLayoutPanel2.Controls.Count = 2 Then
            UpThiredUse = UpdownType
        End If
        If UpdownType = 1 Or UpdownType = 2 Then
            FlowLayoutPanel2.Controls.Add(l)
            UpList.Add(l)
            ' & binds looser than -, so the tag is "n-n", where n is the new label's position, for
            ' example "0-0" for the first.
            l.Tag = (UpList.Count - 1) & "-" & UpList.Count - 1
            AddHandler l.DoubleClick, AddressOf btClick2
        End If
    End Sub
    ''' <summary>
    ''' Same dialog round trip as btClick with UporDown True, but only OK is handled; there is no
    ''' delete path for up labels.
    ''' </summary>
    Private Sub btClick2(ByVal sender As Object, ByVal e As EventArgs)
        Dim l1 As Label
        l1 = CType(sender, Label)
        Dim lxmb As New Frm_ID
        Define_HPM6_PPU.LStr = l1.Text
        Define_HPM6_PPU.LID = l1.Tag
        Define_HPM6_PPU.UporDown = True
        Dim dr As DialogResult = lxmb.ShowDialog
        lxmb.Dispose()
        If dr = Windows.Forms.DialogResult.OK Then
            l1.Tag = Define_HPM6_PPU.LID
            Dim index1, index2 As Double
            index1 = Val(Define_HPM6_PPU.LID.ToString().Split("-")(0))
            index2 = Val(Define_HPM6_PPU.LID.ToString().Split("-")(1))
            ' The first part of the edited tag selects the UpList entry that receives it.
            UpList(CInt(index1)).Tag = Define_HPM6_PPU.LID
            FlowLayoutPanel2.Controls.Clear()
            For i As Integer = 0 To UpList.Count - 1
                Dim l As Label = UpList.Item(i)
                l.Text = l.Text.Split(":")(0) & ":" & UpList.Item(i).Tag.ToString().Split("-")(1)
                FlowLayoutPanel2.Controls.Add(l)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Maps a dragged label's text to an up type: 1 for "轴发", 2 for "岸电", otherwise 0, which
    ''' DragDrop refuses.
    ''' </summary>
    Public Function getDragType(ByVal str As String) As UInt16
        If str = "轴发" Then
            Return 1
        ElseIf str = "岸电" Then
            Return 2
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Clears both panels and the slot flags but leaves UpList and DownList as they are; reMoveList
    ''' empties those.
    ''' </summary>
    Public Sub Init()
        FirstUse = False
        SecondUse = False
        ThiredUse = False
        FlowLayoutPanel1.Controls.Clear()
        UpFirstUse = 0
        UpSecondUse = 0
        UpThiredUse = 0
        FlowLayoutPanel2.Controls.Clear()

    End Sub
    ''' <summary>
    ''' Shares ComboBox1 with setCloseVis, so whichever of the two is called last decides the
    ''' combo's visibility.
    ''' </summary>
    Public Sub KaiGuanShow(ByVal show As Boolean)
        PictureBox1.Visible = show
        ComboBox1.Visible = show

    End Sub
    Public Sub setIndexNum(ByVal index As UInt16)
        indexNum = index
    End Sub

    Public Function getIndexNum() As UInt16
        Return indexNum
    End Function
    '——自定义委托-
    '1.自定义事件（用自定的新事件名称以与原事件相区别）
    Public Event myButton1_Click As EventHandler
    '2.点击按钮事件
    Protected Overridable Sub OnMyButton1_Click(ByRef e As EventArgs)
        ' Raised only from PictureBox2's click, with that click's EventArgs passed through.
        RaiseEvent myButton1_Click(Me, e)
    End Sub
    '3.适时触发自定义事件（可根据需要选择在“Click 事件过程”或是“MouseUp 事件过程”或是其他过程触发）
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        OnMyButton1_Click(e)
    End Sub
    Public Sub setCloseVis(ByVal show As Boolean)
        PictureBox2.Visible = show
        ComboBox1.Visible = show
    End Sub

    ''' <summary>
    ''' The lists are created here, so drops, getList and reMoveList depend on Load having run
    ''' first.
    ''' </summary>
    Private Sub FirstCtrl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("0")
        ComboBox1.Items.Add("1")
        ComboBox1.Items.Add("2")
        UpList = New List(Of Label)
        DownList = New List(Of Label)
    End Sub

    ''' <summary>
    ''' The items are "0","1","2" in that order, so the index equals the number shown.
    ''' </summary>
    Public Function getComboBoxSelect() As UInt16
        ' With no selection (SelectedIndex -1) the count reads 0, as DragMain's SwitchCount starts.
        Return Math.Max(ComboBox1.SelectedIndex, 0)
    End Function
    Public Sub reMoveList()
        UpList.Clear()
        DownList.Clear()
    End Sub

    Public Function getList(ByVal sender As Boolean) As List(Of Label)
        ' IIf returns Object, which is converted back to the list; True selects UpList and False
        ' selects DownList.
        Return IIf(sender = True, UpList, DownList)
    End Function

  
End Class
