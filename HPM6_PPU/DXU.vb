' Hosts one bus section as a user control: a FlowLayoutPanel of ItemDXU tiles that the user adds,
' reorders, edits and removes by drag-and-drop and double-click. A drag records the pressed tile's
' slot, type, id and this section's number in shared fields of Define_HPM6_PPU. DragEnter and
' DragDrop then read those fields, and the drop either moves the tile or opens Frm_Selet to create
' one. Each tile's selfCount is kept equal to its index in the panel, because later removals use
' it as that index. Other members set labels, visibility, the series-switch count and the
' external-control check box.
Option Explicit On
Imports System.Drawing
Imports System.Windows.Forms
Imports NorleNix

Public Class DXU
    Public selfCount As UInt16
    Dim LX As Object
    ''' <summary>
    ''' num is expected to be at least 1, since num - 1 is computed as an Integer and CUShort(-1)
    ''' throws OverflowException. For example, num 3 shows BUS3 and BTB2 and sets selfCount to 2.
    ''' </summary>
    Public Sub setLabel1(ByVal num As UInt16)
        If (Common.Language = Common._Language.简体中文) Then
            Label1.Text = "母排" & num
            Label4.Text = "母联开关" & num - 1
        ElseIf (Common.Language = Common._Language.繁体中文) Then
            Label1.Text = "母排" & num
            Label4.Text = "母聯開關" & num - 1
        Else
            Label1.Text = "BUS" & num
            Label4.Text = "BTB" & num - 1
        End If

        selfCount = CUShort(num - 1)
    End Sub
    Private Sub DXU_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ComboBox1.Items.Add("0")
        Me.ComboBox1.Items.Add("1")
        Me.ComboBox1.Items.Add("2")
        Me.ComboBox1.SelectedIndex = 0
        If (Common.Language = Common._Language.简体中文) Then
            Label2.Text = "串联开关个数"
            CheckBox1.Text = "BTB外部控制"
        ElseIf (Common.Language = Common._Language.繁体中文) Then
            Label2.Text = "串聯開關個數"
            CheckBox1.Text = "BTB外部控制"
        Else
            Label2.Text = "Switch Count"
            CheckBox1.Text = "BTB Out Ctrl"
        End If
    End Sub
    ''' <summary>
    ''' The panel's starting X is captured once into LX, and DragEnter offsets the drop marker from
    ''' it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。    
        Me.SuspendLayout()
        Me.Refresh()
        Me.ResumeLayout()
        '初始化这个容器
        LX = Me.FlowLayoutPanel1.Location.X
    End Sub

    ' 定义要在您的用户控件（UserControl）中引发的事件：    
    Public Event myButton1_Click As EventHandler

    ' 创建一个受保护的方法，用它调用所有事件已注册的方法：    
    Protected Overridable Sub OnMyButton1_Click(ByRef e As System.EventArgs)
        RaiseEvent myButton1_Click(Me, e)
    End Sub

    ' 当点击用户控件上的按钮的时候，引发用户控件上的 myButton1_Click 事件
    Private Sub PictureBox1_Click(sender As Object, e As System.EventArgs) Handles PictureBox1.Click
        OnMyButton1_Click(e)
    End Sub

    ''' <summary>
    ''' Only serves as the source of DoDragDrop in Test_MouseMove, so the drag data is always of
    ''' type ItemDXU; the pressed tile itself is identified through Define_HPM6_PPU.
    ''' </summary>
    Dim DxuItem1 As ItemDXU = New ItemDXU
    Dim m_MouseIsDown As Boolean
    Dim m_Move As Boolean = False
    Private Sub FlowLayoutPanel1_DragEnter(sender As Object,
e As System.Windows.Forms.DragEventArgs) Handles Panel2.DragEnter, FlowLayoutPanel1.DragEnter

        ' Only ItemDXU payloads are accepted; anything else gets no drop effect and no marker.
        If Not e.Data.GetDataPresent(GetType(ItemDXU)) Then
            e.Effect = DragDropEffects.None
        Else
            e.Effect = DragDropEffects.Copy
            ' Panel1 marks the slot where a new tile would land, 115 pixels per existing tile:
            ' with 2 tiles it sits at LX + 230. With more than 5 tiles no case matches, so the
            ' panels keep their previous visibility and position.
            Select Case FlowLayoutPanel1.Controls.Count
                Case 0
                    Me.Panel1.Visible = True
                    Me.Panel2.Visible = True
                    Me.Panel1.Location = New Point(CInt(Me.LX), Me.Panel1.Location.Y)
                Case 1
                    Me.Panel1.Visible = True
                    Me.Panel2.Visible = True
                    Me.Panel1.Location = New Point(CInt(Me.LX + 115), Me.Panel1.Location.Y)
                Case 2
                    Me.Panel1.Visible = True
                    Me.Panel2.Visible = True
                    Me.Panel1.Location = New Point(CInt(Me.LX + 230), Me.Panel1.Location.Y)
                Case 3
                    Me.Panel1.Visible = True
                    Me.Panel2.Visible = True
                    Me.Panel1.Location = New Point(CInt(Me.LX + 345), Me.Panel1.Location.Y)
                Case 4
                    Me.Panel1.Visible = True
                    Me.Panel2.Visible = True
                    Me.Panel1.Location = New Point(CInt(Me.LX + 460), Me.Panel1.Location.Y)
                Case 5
                    Me.Panel1.Visible = True
                    Me.Panel2.Visible = True
                    Me.Panel1.Location = New Point(CInt(Me.LX + 575), Me.Panel1.Location.Y)

            End Select
        End If
    End Sub
    '拖动结束
    Private Sub FlowLayoutPanel1_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlowLayoutPanel1.DragLeave, Panel2.DragLeave, Panel1.DragLeave
        Me.Panel1.Visible = False
        Me.Panel2.Visible = False
    End Sub
    '通知Cell删除
    Private Sub DeleteChild()
        ItemDXU_DeleteChild()
    End Sub
    Public Event DeleteItem()
    ''' <summary>
    ''' Raised when a moved tile is not found in this section, so the owner can remove it from the
    ''' section it came from.
    ''' </summary>
    Protected Overridable Sub ItemDXU_DeleteChild()
        RaiseEvent DeleteItem()
    End Sub

    Private Sub FlowLayoutPanel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FlowLayoutPanel1.DragDrop, Panel1.DragDrop, Panel2.DragDrop
        ' A fresh tile is built and wired for every drop, both for a move and for a new item.
        Dim Frm As New ItemDXU()
        Frm.AllowDrop = True
        AddHandler Frm.MyMouseDown, AddressOf Test_MouseDown
        AddHandler Frm.MyMouseMove, AddressOf Test_MouseMove
        AddHandler Frm.MyDoubleClick, AddressOf ItemDXUDoubleClick
        '移动的话 先删了 再加入 
        If (Define_HPM6_PPU.IsMoving = True) Then
            '不能自已拖到自己前面
            If FlowLayoutPanel1.Controls.Count - Define_HPM6_PPU.mMoveIndex >= 1 Then
                ' The source tile is taken to be in this panel when the slot at mMoveIndex holds a
                ' tile of the same type and id. The guard above ensures mMoveIndex < Count, e.g.
                ' Count 3 and index 2 gives 3 - 2 = 1.
                Dim m_Myitem As ItemDXU = CType(FlowLayoutPanel1.Controls.Item(Define_HPM6_PPU.mMoveIndex), ItemDXU)

                    If m_Myitem.mType = Define_HPM6_PPU.mTypeIndex And m_Myitem.mId = Define_HPM6_PPU.mIDIndex Then
                        ' Removal shifts later tiles down, so the loop renumbers selfCount to
                        ' match the new indices.
                        FlowLayoutPanel1.Controls.RemoveAt(Define_HPM6_PPU.mMoveIndex)
                        m_Myitem.Dispose()
                        For index As Integer = 0 To FlowLayoutPanel1.Controls.Count - 1
                            Dim Myitem As ItemDXU = CType(FlowLayoutPanel1.Controls.Item(index), ItemDXU)
                            Myitem.selfCount = CUShort(index)
                        Next
                    Else
                        ' No matching tile at that slot means the drag started in another section,
                        ' so the owner is asked to delete it there.
                        DeleteChild()
                    End If


            Else
                DeleteChild()
            End If
            ' The moved tile is re-created at the end of the panel, whatever the drop position,
            ' using the type and id saved on mouse-down.
            Frm.setContent(CUShort(Define_HPM6_PPU.mTypeIndex), CUShort(Define_HPM6_PPU.mIDIndex))
            Frm.selfCount = CUShort(Me.FlowLayoutPanel1.Controls.Count)
            Me.FlowLayoutPanel1.Controls.Add(Frm)
            Define_HPM6_PPU.IsMoving = False
        Else
            '新加一个 显示窗口

            Dim tmpINputf = New Frm_Selet()
            Dim res = tmpINputf.ShowDialog()
            tmpINputf.Dispose()
            ' On OK the new tile takes whatever type and id are in Define_HPM6_PPU at that point.
            ' Any other result hides the marker and adds nothing, and Frm is never added.
            If (res = DialogResult.OK) Then
                Frm.setContent(CUShort(Define_HPM6_PPU.mTypeIndex), CUShort(Define_HPM6_PPU.mIDIndex))
                Frm.selfCount = CUShort(Me.FlowLayoutPanel1.Controls.Count)
                Me.FlowLayoutPanel1.Controls.Add(Frm)
            Else
                m_Move = False
                Panel1.Visible = False
                Panel2.Visible = False
                Exit Sub
            End If

        End If

        Panel1.Visible = False
        Panel2.Visible = False
        m_Move = False
    End Sub
    ''' <summary>
    ''' Returns the tiles in panel order, cast to ItemDXU; a child of another type would make CType
    ''' throw.
    ''' </summary>
    Public Function getItem() As List(Of ItemDXU)
        Dim tmplist As List(Of ItemDXU) = New List(Of ItemDXU)
        For index As Integer = 0 To FlowLayoutPanel1.Controls.Count - 1
            Dim Myitem As ItemDXU = CType(FlowLayoutPanel1.Controls.Item(index), ItemDXU)
            tmplist.Add(Myitem)
        Next
        Return tmplist
    End Function
    '拖钮按下
    Private Sub Test_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' Saves where the pressed tile lives so that DragDrop can find and remove it after the
        ' drag.
        m_MouseIsDown = True

        Dim My_ItemDXU As ItemDXU = CType(sender, ItemDXU)
        Define_HPM6_PPU.mMoveIndex = My_ItemDXU.selfCount
        Define_HPM6_PPU.mTypeIndex = My_ItemDXU.mType
        Define_HPM6_PPU.mIDIndex = My_ItemDXU.mId
        Define_HPM6_PPU.mBigIndex = Me.selfCount
        Define_HPM6_PPU.IsMoving = True
    End Sub

    Private Sub Test_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' Only the first move after a press starts a drag. DoDragDrop runs until the drag ends,
        ' and the flag is cleared afterwards so further moves start nothing.
        If m_MouseIsDown Then
            DxuItem1.DoDragDrop(DxuItem1, DragDropEffects.Copy Or DragDropEffects.Move)
        End If
        m_MouseIsDown = False
        m_Move = True
    End Sub
    Private Sub ItemDXUDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Dim My_ItemDXU As ItemDXU = CType(sender, ItemDXU)
        Dim tmpINputf = New Frm_Selet()
        Define_HPM6_PPU.mTypeIndex = My_ItemDXU.mType
        Define_HPM6_PPU.mIDIndex = My_ItemDXU.mId

        ' Clears this tile's slot in BoolList before opening the selector. Type 0 uses slots from
        ' 0, type 1 from 16 and type 2 from 20, so type 1 id 3 clears slot 19.
        If (Define_HPM6_PPU.mTypeIndex = 0) Then
            Define_HPM6_PPU.BoolList(Define_HPM6_PPU.mIDIndex) = False
        ElseIf (Define_HPM6_PPU.mTypeIndex = 1) Then
            Define_HPM6_PPU.BoolList(Define_HPM6_PPU.mIDIndex + 16) = False
        ElseIf (Define_HPM6_PPU.mTypeIndex = 2) Then
            Define_HPM6_PPU.BoolList(Define_HPM6_PPU.mIDIndex + 16 + 4) = False
        End If

        Dim res = tmpINputf.ShowDialog()
        tmpINputf.Dispose()
        ' OK rewrites the tile in place. No removes it at the index given by selfCount and
        ' renumbers the rest. Any other result leaves the tile unchanged.
        If (res = DialogResult.OK) Then

            My_ItemDXU.setContent(CUShort(Define_HPM6_PPU.mTypeIndex), CUShort(Define_HPM6_PPU.mIDIndex))

        ElseIf (res = DialogResult.No) Then
            Me.FlowLayoutPanel1.Controls.RemoveAt(CInt(My_ItemDXU.selfCount))
            My_ItemDXU.Dispose()
            For index As Integer = 0 To FlowLayoutPanel1.Controls.Count - 1
                Dim Myitem As ItemDXU = CType(FlowLayoutPanel1.Controls.Item(index), ItemDXU)
                Myitem.selfCount = CUShort(index)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Used to append tiles built elsewhere; selfCount is set to the current count, which is the
    ''' index the tile gets when added.
    ''' </summary>
    Public Sub addItem(ByVal item As ItemDXU)
        item.selfCount = CUShort(FlowLayoutPanel1.Controls.Count)
        AddHandler item.MyMouseDown, AddressOf Test_MouseDown
        AddHandler item.MyMouseMove, AddressOf Test_MouseMove
        AddHandler item.MyDoubleClick, AddressOf ItemDXUDoubleClick

        Me.FlowLayoutPanel1.Controls.Add(item)
    End Sub
    ''' <summary>
    ''' The combo holds only 0, 1 and 2, so index must be in that range or setting SelectedIndex
    ''' throws.
    ''' </summary>
    Public Sub setComboBox(ByVal index As UInt16)

        Me.ComboBox1.SelectedIndex = CInt(index)
    End Sub
    ''' <summary>
    ''' Returns the series-switch count, which is the selected entry's index and also its text.
    ''' </summary>
    Public Function getComboBox() As UInt16
        Return CUShort(Me.ComboBox1.SelectedIndex)
    End Function
    Public Function getList() As List(Of ItemDXU)
        Dim tmplist As List(Of ItemDXU) = New List(Of ItemDXU)
        For index As Integer = 0 To FlowLayoutPanel1.Controls.Count - 1
            Dim Myitem As ItemDXU = CType(FlowLayoutPanel1.Controls.Item(index), ItemDXU)
            tmplist.Add(Myitem)
        Next
        Return tmplist
    End Function
    ''' <summary>
    ''' Matches on the type and id currently in Define_HPM6_PPU. If several tiles match, the last
    ''' one is removed. The rest are renumbered and True is returned, or False if none matched.
    ''' </summary>
    Public Function FindAndDelete() As Boolean
        Dim index As UInt16
        Dim isFind As Boolean = False
        For endex As Integer = 0 To FlowLayoutPanel1.Controls.Count - 1

            Dim Myitem As ItemDXU = CType(FlowLayoutPanel1.Controls.Item(endex), ItemDXU)
            If Myitem.mId = Define_HPM6_PPU.mIDIndex And Myitem.mType = Define_HPM6_PPU.mTypeIndex Then
                index = CUShort(endex)
                isFind = True
            End If
        Next
        If (isFind) Then
            Me.FlowLayoutPanel1.Controls.RemoveAt(index)
            For endex As Integer = 0 To FlowLayoutPanel1.Controls.Count - 1
                Dim Myitem As ItemDXU = CType(FlowLayoutPanel1.Controls.Item(endex), ItemDXU)
                Myitem.selfCount = CUShort(endex)
            Next

        End If
        Return isFind
    End Function
    ''' <summary>
    ''' When enable is False, only the first line and oval are shown and PictureBox2 is hidden; the
    ''' check box, second line and third oval keep their current visibility.
    ''' </summary>
    Public Sub isFirst(ByVal enable As Boolean, ByVal huanEnable As Boolean)
        If enable Then
            LineShape1.Visible = True
            OvalShape1.Visible = True
            If huanEnable Then
                Me.PictureBox2.Visible = True
                Me.CheckBox1.Visible = True
                LineShape2.Visible = True
                OvalShape3.Visible = True
            Else
                Me.PictureBox2.Visible = False
                Me.CheckBox1.Visible = False
                LineShape2.Visible = False
                OvalShape3.Visible = False
            End If
        Else
            LineShape1.Visible = True
            OvalShape1.Visible = True
            Me.PictureBox2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Returns the external-control check state as a boxed Boolean.
    ''' </summary>
    Public Function getOut() As Object
        Return CheckBox1.Checked
    End Function
    Public Sub setOut(ByVal check As Boolean)
        CheckBox1.Checked = check
    End Sub
    Public Sub setLast(ByVal show As Boolean)
        PictureBox3.Visible = show
    End Sub
    ''' <summary>
    ''' Shows or hides the switch-count label and combo box together with the coupler label set in
    ''' setLabel1.
    ''' </summary>
    Public Sub setSwitchVis(ByVal show As Boolean)
        If (show = True) Then
            Label2.Visible = True
            ComboBox1.Visible = True
            Label4.Visible = True
        Else
            Label2.Visible = False
            ComboBox1.Visible = False
            Label4.Visible = False
        End If
    End Sub
End Class
