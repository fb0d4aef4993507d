' Provides the editor for PLC logic pages, where condition and output nodes are dragged from two
' tool strips onto the FLPMain flow panel. On load, drag handlers are added to each button of
' ToolStrip1 (condition sources) and ToolStrip2 (output sources), one tab is built per entry in
' PLC_Page_LogicData_List, and the current page is read. On closing, the same handlers are removed
' and the page is written back. The MouseMove handlers create a new PLC_Condition_Node or
' PLC_OUT_Node, typed by the sender's name, and start a drag once the pointer leaves
' dragBoxFromMouseDown, which MouseUp clears. The shared marker PicLine shows where a drop would
' insert and is hidden when a drag ends with no effect.
Partial Public Class Frm_PLC
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmInsert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMoveLeft As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMoveRight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRename As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSBDebug As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' When the form becomes enabled again, Define_HPM6.ReadValueFlag picks the direction. If it is
    ''' set, the page is reloaded with ReadValue; otherwise the editor state is written with
    ''' WriteValue and node numbering is then checked. Nothing happens when the form becomes
    ''' disabled.
    ''' </summary>
    Private Sub Frm_PLC_EnabledChanged(sender As Object, e As EventArgs)

        If Define_HPM6.ReadValueFlag Then
            If Me.Enabled Then
                ReadValue()
            End If
        Else
            If Me.Enabled Then
                WriteValue()
                ' Runs after WriteValue, the same order used in FormClosing.
                Mod_PLC_Page.CheckPLCNodeNum()
            End If
        End If


    End Sub

    Private Sub Frm_PLC_FormClosing(sender As Object, e As FormClosingEventArgs)
        ' Load sets EditPLC to True, so the flag is True only between Load and close.
        ComCmd_Loc.EditPLC = False
        ' The open page is saved on every close, and the close is never cancelled here.
        WriteValue()
        Mod_PLC_Page.CheckPLCNodeNum()

        ' The m_Frm_PLC_Monitor backing field is tested because reading My.Forms.Frm_PLC_Monitor would create
        ' a new instance just to close it.
        If My.Forms.m_Frm_PLC_Monitor IsNot Nothing Then My.Forms.Frm_PLC_Monitor.Close()
        ' Removes exactly the five handlers Load added to each condition-source button, so these
        ' loops must stay in step with Load's loops.
        For Each PLC_label As ToolStripButton In ToolStrip1.Items

            RemoveHandler PLC_label.MouseDown, AddressOf PLC_FlagTest_MouseDown
            RemoveHandler PLC_label.MouseMove, AddressOf PLC_FlagTest_MouseMove
            RemoveHandler PLC_label.MouseUp, AddressOf PLC_FlagTest_MouseUp
            RemoveHandler PLC_label.GiveFeedback, AddressOf PLC_FlagTest_GiveFeedback
            RemoveHandler PLC_label.QueryContinueDrag, AddressOf PLC_FlagTest_QueryContinueDrag

        Next
        ' Same unhooking for the output-source buttons, matching the second loop in Load.
        For Each PLC_label As ToolStripButton In ToolStrip2.Items

            RemoveHandler PLC_label.MouseDown, AddressOf PLC_OUT_MouseDown
            RemoveHandler PLC_label.MouseMove, AddressOf PLC_OUT_MouseMove
            RemoveHandler PLC_label.MouseUp, AddressOf PLC_OUT_MouseUp
            RemoveHandler PLC_label.GiveFeedback, AddressOf PLC_OUT_GiveFeedback
            RemoveHandler PLC_label.QueryContinueDrag, AddressOf PLC_OUT_QueryContinueDrag

        Next



    End Sub


    ''' <summary>
    ''' Marks editing as active and applies Linguister. It then sets up drag sources, drop targets
    ''' and the marker before the tabs are built and ReadValue runs.
    ''' </summary>
    Private Sub Frm_PLC_Load(sender As Object, e As EventArgs)
        ComCmd_Loc.EditPLC = True


        Linguister()

        ' Each ToolStrip1 item is cast to ToolStripButton and becomes a drag source for condition
        ' nodes.
        For Each PLC_label As ToolStripButton In ToolStrip1.Items
            PLC_label.AllowDrop = True
            AddHandler PLC_label.MouseDown, AddressOf PLC_FlagTest_MouseDown
            AddHandler PLC_label.MouseMove, AddressOf PLC_FlagTest_MouseMove
            AddHandler PLC_label.MouseUp, AddressOf PLC_FlagTest_MouseUp
            AddHandler PLC_label.GiveFeedback, AddressOf PLC_FlagTest_GiveFeedback
            AddHandler PLC_label.QueryContinueDrag, AddressOf PLC_FlagTest_QueryContinueDrag
        Next
        ' Each ToolStrip2 item likewise becomes a drag source for output nodes.
        For Each PLC_label As ToolStripButton In ToolStrip2.Items
            PLC_label.AllowDrop = True
            AddHandler PLC_label.MouseDown, AddressOf PLC_OUT_MouseDown
            AddHandler PLC_label.MouseMove, AddressOf PLC_OUT_MouseMove
            AddHandler PLC_label.MouseUp, AddressOf PLC_OUT_MouseUp
            AddHandler PLC_label.GiveFeedback, AddressOf PLC_OUT_GiveFeedback
            AddHandler PLC_label.QueryContinueDrag, AddressOf PLC_OUT_QueryContinueDrag

        Next

        ' Drop targets include the flow panel and the marker line itself, so a drop released over
        ' PicLine is still accepted.
        PLC_NewLabel.AllowDrop = True
        PLC_NewVariable.AllowDrop = True
        FLPMain.AllowDrop = True
        PicLine.AllowDrop = True
        ' Starts at (5, 0), the same spot FLPMain_DragEnter uses for an empty panel, and is raised
        ' above other controls so it stays visible.
        PicLine.Location = New System.Drawing.Point(5, 0)
        PicLine.BringToFront()
        ' PLC_Define.MarkLine holds this same PictureBox, so code outside the form can move the
        ' marker.
        PLC_Define.MarkLine = PicLine

        ' Guarantees at least one page: an empty list gets a Nothing entry, so one tab is still
        ' built below.
        If PLC_Page_LogicData_List.Count = 0 Then PLC_Page_LogicData_List.Add(Nothing)


        TabControl1.TabPages.Clear()
        For I As Integer = 0 To PLC_Page_LogicData_List.Count - 1
            TabControl1.TabPages.Add(I + 1)


        Next

        ' An out-of-range page number falls back to 0. With two pages, a stored 5 or -1 selects
        ' the first tab.
        If PLC_Page_Current_PageNum < 0 Or PLC_Page_Current_PageNum > PLC_Page_LogicData_List.Count - 1 Then PLC_Page_Current_PageNum = 0
        TabControl1.SelectedIndex = PLC_Page_Current_PageNum

        ' Called only after the page number and the selected tab have been settled.
        ReadValue()
        ' Hides the custom, cycle-timer and communication buttons in the strips. The MouseMove
        ' Select Case branches for those buttons therefore cannot be reached by dragging them.
        TSB_CustomDis.Visible = False
        TSB_CommRT.Visible = False
        TSB_CycleTimer.Visible = False
        PLC_CycleTimer.Visible = False
        PLC_CommRT.Visible = False
        Out_CycleTimer.Visible = False
        Out_CommRT.Visible = False
        ' Stacks the three strips 40 pixels apart.
        ToolStrip1.Top = 0
        ToolStrip2.Top = 40
        ToolStrip3.Top = 80
        ' is_load is set last, after the page has been read.
        is_load = True

    End Sub


    ''' <summary>
    ''' Drags an existing block. The PictureBox's Tag is the payload and is offered as Move, not
    ''' Copy. The drag is started from PLC_FlagTest rather than from the sender. It begins only
    ''' while the left button is held and the pointer has left a non-empty dragBoxFromMouseDown.
    ''' </summary>
    Public Sub PLC_Block_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If ((e.Button And MouseButtons.Left) = MouseButtons.Left) Then
            ' If the mouse moves outside the rectangle, start the drag.

            If (dragBoxFromMouseDown <> Rectangle.Empty And Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                Try
                Catch ex As Exception
                Finally

                    ' Records the working area's origin; PLC_OUT_QueryContinueDrag subtracts it
                    ' from the mouse position.
                    screenOffset = SystemInformation.WorkingArea.Location


                    Dim obj As Object = CType(sender, PictureBox).Tag
                    Dim dropEffect As DragDropEffects = PLC_FlagTest.DoDragDrop(obj, DragDropEffects.Move)
                    ' None means no target accepted the drop, so the insertion marker is hidden.
                    If (dropEffect = DragDropEffects.None) Then
                        PicLine.Visible = False

                    End If
                End Try
            End If
        End If


    End Sub

    Public Sub PLC_Block_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' With the rectangle empty, MouseMove starts no drag until the rectangle is set again.
        dragBoxFromMouseDown = Rectangle.Empty


    End Sub

    ''' <summary>
    ''' Builds a fresh normally-open condition node whose type is chosen by matching sender.name
    ''' against the toolbox buttons. A name matching no case leaves the node's default type. The
    ''' node is offered as Copy, so the toolbox button stays in place.
    ''' </summary>
    Private Sub PLC_FlagTest_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If ((e.Button And MouseButtons.Left) = MouseButtons.Left) Then
            ' If the mouse moves outside the rectangle, start the drag.

            If (dragBoxFromMouseDown <> Rectangle.Empty And Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                Try
                Catch ex As Exception
                Finally

                    screenOffset = SystemInformation.WorkingArea.Location

                    Dim obj As New PLC_Condition_Node
                    obj.NodePolarity = Enum_NodePolarity.NormallyOpen

                    ' The late-bound name picks the branch; for example, dragging PLC_Timer yields
                    ' a Timer condition node.
                    Select Case sender.name

                        Case PLC_FlagTest.Name
                            obj.NodeConditionType = Enum_NodeConditionType.Flag

                        Case PLC_Counter.Name
                            obj.NodeConditionType = Enum_NodeConditionType.Counter

                        Case PLC_Timer.Name
                            obj.NodeConditionType = Enum_NodeConditionType.Timer

                        Case PLC_Instrument.Name
                            obj.NodeConditionType = Enum_NodeConditionType.Instrument

                        Case Me.PLC_Variable.Name
                            obj.NodeConditionType = Enum_NodeConditionType.Variable

                        Case PLC_Time.Name
                            obj.NodeConditionType = Enum_NodeConditionType.Time

                        Case PLC_DayOfWeek.Name
                            obj.NodeConditionType = Enum_NodeConditionType.DayOfWeek

                        Case PLC_DayOfMonth.Name
                            obj.NodeConditionType = Enum_NodeConditionType.DayOfMonth

                        Case PLC_Week.Name
                            obj.NodeConditionType = Enum_NodeConditionType.WeekInMonth

                        Case PLC_Month.Name
                            obj.NodeConditionType = Enum_NodeConditionType.Month

                        Case PLC_Year.Name
                            obj.NodeConditionType = Enum_NodeConditionType.Year

                        Case PLC_Button.Name
                            obj.NodeConditionType = Enum_NodeConditionType.ButtonPress

                        Case PLC_Parameter.Name
                            obj.NodeConditionType = Enum_NodeConditionType.Parameter

                        Case PLC_CycleTimer.Name
                            obj.NodeConditionType = Enum_NodeConditionType.CycleTimer

                        Case PLC_CommRT.Name
                            obj.NodeConditionType = Enum_NodeConditionType.CommRT

                    End Select
                    ' The node's top caption is blanked before it is handed to the drag.
                    obj.LblTop.Text = ""
                    Dim dropEffect As DragDropEffects = PLC_FlagTest.DoDragDrop(obj, DragDropEffects.Copy)
                    ' On a refused drop, the shared static drag state on PLC_Condition_Node is
                    ' reset and the unused node is disposed. An accepted node is left to the drop
                    ' target.
                    If (dropEffect = DragDropEffects.None) Then
                        PLC_Condition_Node.EnterOtherMove = False
                        PLC_Condition_Node.DragNode = Nothing
                        If obj IsNot Nothing Then obj.Dispose()

                        PicLine.Visible = False
                    End If
                End Try
            End If
        End If

    End Sub

    Private Sub PLC_FlagTest_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        dragBoxFromMouseDown = Rectangle.Empty


    End Sub

    Private Sub PLC_FlagTest_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs)

    End Sub

    Private Sub PLC_FlagTest_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs)

    End Sub

    ''' <summary>
    ''' Output counterpart: a new PLC_OUT_Node gets its OUTType from the sender's name, and the drag
    ''' starts from the sender itself. Two names differ from their types: Delay maps to TimerDelay
    ''' and Out_Parameter to Parameter.
    ''' </summary>
    Private Sub PLC_OUT_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If ((e.Button And MouseButtons.Left) = MouseButtons.Left) Then
            ' If the mouse moves outside the rectangle, start the drag.

            If (dragBoxFromMouseDown <> Rectangle.Empty And Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                Try
                Catch ex As Exception
                Finally

                    screenOffset = SystemInformation.WorkingArea.Location

                    Dim obj As New PLC_OUT_Node


                    Select Case sender.name

                        Case SetFlag.Name
                            obj.OUTType = Enum_OutType.SetFlag

                        Case ResetFlag.Name
                            obj.OUTType = Enum_OutType.ResetFlag

                        Case ToggleFlag.Name
                            obj.OUTType = Enum_OutType.ToggleFlag

                        Case DriveFlag.Name
                            obj.OUTType = Enum_OutType.DriveFlag

                        Case IncrementCounter.Name
                            obj.OUTType = Enum_OutType.IncrementCounter

                        Case DecrementCounter.Name
                            obj.OUTType = Enum_OutType.DecrementCounter

                        Case ResetCounter.Name
                            obj.OUTType = Enum_OutType.ResetCounter

                        Case Delay.Name
                            obj.OUTType = Enum_OutType.TimerDelay

                        Case TriggerFunction.Name
                            obj.OUTType = Enum_OutType.TriggerFunction

                        Case ResetAlarm.Name
                            obj.OUTType = Enum_OutType.ResetAlarm

                        Case Out_Parameter.Name
                            obj.OUTType = Enum_OutType.Parameter
                        Case Out_CycleTimer.Name
                            obj.OUTType = Enum_OutType.CycleTimer
                        Case Out_CommRT.Name
                            obj.OUTType = Enum_OutType.CommRT
                    End Select

                    Dim dropEffect As DragDropEffects = CType(sender, ToolStripButton).DoDragDrop(obj, DragDropEffects.Copy)
                    If (dropEffect = DragDropEffects.None) Then
                        ' Output drags reset the same static state on PLC_Condition_Node as
                        ' condition drags, so both kinds share it.
                        PLC_Condition_Node.EnterOtherMove = False
                        PLC_Condition_Node.DragNode = Nothing
                        obj.Dispose()

                        PicLine.Visible = False

                    End If
                End Try
            End If
        End If

    End Sub

    Private Sub PLC_OUT_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        dragBoxFromMouseDown = Rectangle.Empty

    End Sub

    Private Sub PLC_OUT_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs)

    End Sub

    ''' <summary>
    ''' Cancels the drag once the mouse, shifted by screenOffset, leaves the form's desktop bounds.
    ''' For example, with offset 0 and a form spanning X 100 to 900, the drag is cancelled at X 901
    ''' or X 99. Among the drag sources shown, only the output buttons have this check.
    ''' </summary>
    Private Sub PLC_OUT_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs)
        Dim thebutton As ToolStripButton = CType(sender, ToolStripButton)

        If (Not thebutton Is Nothing) Then
            ' Get the form that the Button control is contained within.
            Dim frm As Form = thebutton.GetCurrentParent().FindForm()
            ' Determine whether or not the mouse is outside the window's 
            ' bounding rectangle.
            If _
                (Control.MousePosition.X - screenOffset.X < frm.DesktopBounds.Left) Or _
                (Control.MousePosition.X - screenOffset.X > frm.DesktopBounds.Right) Or _
                (Control.MousePosition.Y - screenOffset.Y < frm.DesktopBounds.Top) Or _
                (Control.MousePosition.Y - screenOffset.Y > frm.DesktopBounds.Bottom) _
            Then
                ' Cancel the drag by setting Action to Cancel.
                e.Action = DragAction.Cancel

                ' A cancelled drag also hides the insertion marker.
                PicLine.Visible = False

            End If
        End If
    End Sub

    ''' <summary>
    ''' Reacts only to condition nodes, labels, variables or panels; any other payload leaves the
    ''' event untouched. On an empty panel the marker goes to (5, 0). Otherwise it is placed
    ''' relative to the last control, and that control becomes WillInsertOBJ.
    ''' </summary>
    Private Sub FLPMain_DragEnter(sender As Object, e As DragEventArgs)
        If Not e.Data.GetDataPresent(GetType(PLC_Condition_Node)) And Not e.Data.GetDataPresent(GetType(PLC_Label)) And Not e.Data.GetDataPresent(GetType(PLC_Variable)) And Not e.Data.GetDataPresent(GetType(Panel)) Then Exit Sub


        If FLPMain.Controls.Count = 0 Then
            PicLine.Location = New System.Drawing.Point(5, 0)
            PicLine.Visible = True
            PicLine.BringToFront()
        Else
            CommonFun.SetPicLineLocation(FLPMain.Controls(FLPMain.Controls.Count - 1), 1)
            WillInsertOBJ = FLPMain.Controls(FLPMain.Controls.Count - 1)

        End If
        ' RightPnlLeave is cleared before the two static PLC_Condition_Node helpers run.
        PLC_Condition_Node.RightPnlLeave = False
        PLC_Condition_Node.MoveCoverDragNode()
        PLC_Condition_Node.MovePnlNoDeleteNode()

    End Sub
End Class
