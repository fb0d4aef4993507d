' Lets the user build a row of up to six FirstCtrl panels by dragging from Label4 onto
' FlowLayoutPanel1, delete them with their own button, and write their selections into
' BigConfig_2400. A drag starts in a MouseMove handler only after a MouseDown has set MouseIsDown.
' DragEnter creates the control that DragDrop then fills from the dragged one, numbers and adds to
' the panel. Each control keeps its panel position through setIndexNum; delete_Click removes by
' that number and then renumbers the rest. Button2 turns each control's down and up lists into bit
' masks stored in paired ConfigList slots.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports System.Windows.Forms
Public Class Form3
    ''' <summary>
    ''' Set by any label MouseDown and cleared by the next MouseMove, so each press starts at most
    ''' one drag.
    ''' </summary>
    Dim MouseIsDown As Boolean = False
    ''' <summary>
    ''' Created in DragEnter and filled in DragDrop, so a drop depends on a preceding DragEnter
    ''' having run.
    ''' </summary>
    Dim temp As FirstCtrl
    Public FirstCtrlList As New List(Of FirstCtrl)


    Private Sub FlowLayoutPanel1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FlowLayoutPanel1.DragEnter
        ' Only FirstCtrl data is accepted, so drags started from Label1 to Label3, which carry a
        ' Label, get no drop effect here.
        If Not e.Data.GetDataPresent(GetType(FirstCtrl)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        e.Effect = DragDropEffects.Copy
        temp = New FirstCtrl()
    End Sub

    Private Sub FlowLayoutPanel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FlowLayoutPanel1.DragDrop
        ' Drops are accepted while the panel holds 0 to 5 controls, so it never holds more than
        ' six.
        If FlowLayoutPanel1.Controls.Count > 5 Then
            Exit Sub
        End If
        ' GetData returns Object, so the member reads below are late-bound.
        Dim dragcmp = e.Data.GetData(GetType(FirstCtrl))
        temp.FirstUse = dragcmp.FirstUse
        temp.SecondUse = dragcmp.SecondUse
        temp.ThiredUse = dragcmp.ThiredUse
        ' Each added control widens the panel by 300; delete_Click takes the same amount back.
        FlowLayoutPanel1.Width = FlowLayoutPanel1.Width + 300
        ' The first control in the row is shown with KaiGuanShow(False) and every later one with
        ' True.
        If FlowLayoutPanel1.Controls.Count = 0 Then
            temp.KaiGuanShow(False)
        Else
            temp.KaiGuanShow(True)
        End If

        '注意看这里，此处后绑定，如果先绑定的话程序会进入死循环
        'dragcmp.UpFirstUse,_,UpSecondUse,UpThiredUse会更新成combox的index，此时即index变化
        'combox的indexchange事件会被触发，进入combox的click事件，并更改temp.FirstUse，进
        '入temp的indexchange事件，绑定到以前的v变量，再次进入combox的单击事件，死循环就是
        '这样产生的，为了避免这种情况的出现，把temp的绑定事件放在这里进行，temp的值已经改变
        temp.setIndexNum(FlowLayoutPanel1.Controls.Count)
        ' The form owns this handler and detaches it again in delete_Click before disposing the
        ' control.
        AddHandler temp.myButton1_Click, AddressOf delete_Click
        FlowLayoutPanel1.Controls.Add(temp)

        dragcmp.Init()
    End Sub

    Private Sub delete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tempcmp As FirstCtrl = sender
        ' Removal uses the stored index, so it only hits the right control while the indices match
        ' panel positions.
        FlowLayoutPanel1.Controls.RemoveAt(tempcmp.getIndexNum)
        RemoveHandler tempcmp.myButton1_Click, AddressOf delete_Click
        tempcmp.Dispose()

        Dim tempCtrl1 As FirstCtrl
        ' Renumbers the remaining controls to 0..n-1 and switches the one now first back to
        ' KaiGuanShow(False).
        For i As Integer = 0 To FlowLayoutPanel1.Controls.Count - 1
            tempCtrl1 = FlowLayoutPanel1.Controls(i)
            tempCtrl1.setIndexNum(i)
            If i = 0 Then
                tempCtrl1.KaiGuanShow(False)
            End If
        Next
        FlowLayoutPanel1.Width = FlowLayoutPanel1.Width - 300



    End Sub

    Private Sub Label1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown, Label2.MouseDown, Label3.MouseDown
        MouseIsDown = True '鼠标左键按下拖动问题
    End Sub


    Private Sub Label1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        If MouseIsDown Then
            ' The Label itself is the drag data, which DragEnter rejects.
            Label1.DoDragDrop(Label1, DragDropEffects.Copy)
        End If
        MouseIsDown = False
    End Sub

    Private Sub Label2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
        If MouseIsDown Then
            Label2.DoDragDrop(Label2, DragDropEffects.Copy)
        End If
        MouseIsDown = False
    End Sub
    Private Sub Label3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
        If MouseIsDown Then
            Label3.DoDragDrop(Label3, DragDropEffects.Copy)
        End If
        MouseIsDown = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Takes a snapshot of the panel's controls in display order.
        FirstCtrlList.Clear()
        For i As Integer = 0 To FlowLayoutPanel1.Controls.Count - 1
            Dim temp1 = FlowLayoutPanel1.Controls(i)
            FirstCtrlList.Add(temp1)
        Next

    End Sub

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Label4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseDown
        MouseIsDown = True '鼠标左键按下拖动问题
    End Sub

    Private Sub Label4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
        If MouseIsDown Then
            Dim ttt As New FirstCtrl
            ' A new, unplaced FirstCtrl is the drag data; DragDrop copies its three values into
            ' temp and then calls Init on it.
            ttt.DoDragDrop(ttt, DragDropEffects.Copy)
        End If
        MouseIsDown = False
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' All twelve slots are zeroed first, so slots of controls no longer present are left at 0.
        FirstCtrlList.Clear()
        BigConfig_2400.ConfigList(98).IndataValue = 0
        BigConfig_2400.ConfigList(99).IndataValue = 0
        BigConfig_2400.ConfigList(100).IndataValue = 0
        BigConfig_2400.ConfigList(101).IndataValue = 0
        BigConfig_2400.ConfigList(102).IndataValue = 0
        BigConfig_2400.ConfigList(103).IndataValue = 0
        BigConfig_2400.ConfigList(104).IndataValue = 0
        BigConfig_2400.ConfigList(105).IndataValue = 0
        BigConfig_2400.ConfigList(106).IndataValue = 0
        BigConfig_2400.ConfigList(107).IndataValue = 0
        BigConfig_2400.ConfigList(108).IndataValue = 0
        BigConfig_2400.ConfigList(109).IndataValue = 0
        Dim tempCtrl As Object
        Dim DownList, UpList As Object
        For i As Integer = 0 To FlowLayoutPanel1.Controls.Count - 1
            tempCtrl = FlowLayoutPanel1.Controls(i)

            DownList = tempCtrl.getList(False)
            Dim v As Integer = 0
            For k As Object = 0 To DownList.Count - 1
                ' The bit number is the text after the first hyphen of the item's Tag; with Tag
                ' "X-3", 1 << 3 gives 8.
                Dim sn = DownList(k).Tag.ToString().Split("-")(1)
                v = v Or CUShort(1 << (CInt(sn) And &HF))
            Next
            ' Control i writes its down mask to slot 98 + 2i and its up mask to the next slot,
            ' e.g. i = 2 uses 102 and 103.
            BigConfig_2400.ConfigList(98 + i * 2).IndataValue = v

            UpList = tempCtrl.getList(True)
            Dim vv As Integer = 0
            For k As Object = 0 To UpList.Count - 1
                Dim sn = UpList(k).Tag.ToString().Split("-")(1)
                ' Only the first three up items are counted; their Use value 1 sets bit sn, value
                ' 2 sets bit sn + 4, any other value sets nothing.
                If k = 0 Then
                    If tempCtrl.UpFirstUse = 1 Then
                        vv = vv Or CUShort(1 << (CInt(sn) And &HF))
                    ElseIf tempCtrl.UpFirstUse = 2 Then
                        ' The string sn plus 4 is added numerically, so "3" gives bit 7, value
                        ' 128; the mask keeps the shift within 0 to 15.
                        vv = vv Or CUShort(1 << (CInt(sn + 4) And &HF))
                    End If
                ElseIf k = 1 Then
                    If tempCtrl.UpSecondUse = 1 Then
                        vv = vv Or CUShort(1 << (CInt(sn) And &HF))
                    ElseIf tempCtrl.UpSecondUse = 2 Then
                        vv = vv Or CUShort(1 << (CInt(sn + 4) And &HF))
                    End If
                ElseIf k = 2 Then
                    If tempCtrl.UpThiredUse = 1 Then
                        vv = vv Or CUShort(1 << (CInt(sn) And &HF))
                    ElseIf tempCtrl.UpThiredUse = 2 Then
                        vv = vv Or CUShort(1 << (CInt(sn + 4) And &HF))
                    End If
                End If
            Next
            BigConfig_2400.ConfigList(99 + i * 2).IndataValue = vv
            FirstCtrlList.Add(tempCtrl) '6个发电机组
        Next
        ' Stores how many controls were processed, 0 to 6.
        BigConfig_2400.ConfigList(91).IndataValue = FirstCtrlList.Count
    End Sub
End Class
