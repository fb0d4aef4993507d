Imports System.IO

Partial Public Class Frm_PLC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A rectangle of the system drag size, centred on the point of the last mouse-down. It stays
    ''' Empty until a press sets it.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle = Rectangle.Empty
    Private screenOffset As Point
    ''' <summary>
    ''' While False, tab selection events neither save nor redraw a page. ReadValue and RebuildTabs
    ''' clear it around their tab changes, so clearing and adding tabs cannot store or load the
    ''' wrong page.
    ''' </summary>
    Private is_load As Boolean = False
    ''' <summary>The program item the insertion marker stands after (Nothing: the start).</summary>
    Private WillInsertOBJ As Control
    ''' <summary>
    ''' WriteValue resets it to "" on every call, and the listing buttons copy it into Label2.
    ''' </summary>
    Private tempStr As String = ""

    ''' <summary>The editor's default instance, for the other parts (HPM6_PPU's Mod_PLCReadWrite uses ListBox2).</summary>
    Public Shared ReadOnly Property DefaultInstance() As Frm_PLC
        Get
            ' My.Forms creates the default instance on first access and returns the same form
            ' afterwards.
            Return My.Forms.Frm_PLC
        End Get
    End Property

    Public Sub New()
        InitializeComponent()
        ' The tab strip's menu (rename, save, clear, delete, insert, move) acts on the selected
        ' tab.
        TabControl1.ContextMenuStrip = ContextMenuStrip1
        ' FillToRight only matters for multiline tabs; Mono gives each tab the whole row with it.
        TabControl1.SizeMode = TabSizeMode.Normal
        ' The handlers below are attached here rather than through Handles clauses, so each must
        ' be added once only.
        AddHandler Me.Load, AddressOf Frm_PLC_Load
        AddHandler Me.FormClosing, AddressOf Frm_PLC_FormClosing
        AddHandler Me.EnabledChanged, AddressOf Frm_PLC_EnabledChanged
        AddHandler FLPMain.DragEnter, AddressOf FLPMain_DragEnter
        AddHandler TSBCounter.Click, AddressOf ToolStripButton22_Click
        AddHandler TSBTimer.Click, AddressOf ToolStripButton23_Click
        AddHandler TSBFun.Click, AddressOf TSBFun_Click
        AddHandler Button1.Click, AddressOf Button1_Click
        AddHandler Button2.Click, AddressOf Button2_Click
        AddHandler Button3.Click, AddressOf Button3_Click
        ' ConditionTool_Click uses the item's position in ToolStrip1 as the condition type, so the
        ' item order must follow Enum_NodeConditionType.
        For Each it As ToolStripItem In ToolStrip1.Items
            AddHandler it.Click, AddressOf ConditionTool_Click
        Next
        For Each it As ToolStripItem In ToolStrip2.Items
            ' TSBDebug has its own Handles handler and is not an output type. Every other
            ' ToolStrip2 item's position is read as an Enum_OutType.
            If it IsNot TSBDebug Then AddHandler it.Click, AddressOf OutputTool_Click
        Next
    End Sub

#Region "页面"
    ''' <summary>
    ''' Draws the current page (PLC_Page_LogicData_List(PLC_Page_Current_PageNum)) into FLPMain
    ''' and shows the page names on the tabs.
    ''' </summary>
    Private Sub ReadValue()
        ' Layout is suspended so removing many controls does not lay the panel out again after
        ' each one.
        FLPMain.SuspendLayout()
        ' The loop walks backwards so removing at i does not shift the controls still to be
        ' visited. Each control is disposed because removing it from the collection does not.
        For i As Integer = FLPMain.Controls.Count - 1 To 0 Step -1
            Dim c = FLPMain.Controls(i)
            FLPMain.Controls.RemoveAt(i)
            c.Dispose()
        Next
        ' The rung information and the selected node belong to the controls just disposed.
        ' Clearing them keeps the tools from acting on a rung that is gone.
        PLC_Information.PLC_InfoList.Clear()
        CommonFun.SetCurrentNodeNothing()
        FLPMain.ResumeLayout()
        ' There is always at least one page. A Nothing entry is an empty page.
        If PLC_Page_LogicData_List.Count = 0 Then PLC_Page_LogicData_List.Add(Nothing)
        ' A page number out of range falls back to the first page. For example, 5 with three pages
        ' gives 0.
        If PLC_Page_Current_PageNum < 0 Or PLC_Page_Current_PageNum > PLC_Page_LogicData_List.Count - 1 Then PLC_Page_Current_PageNum = 0
        ' Tabs are rebuilt only when their count differs from the page count. Otherwise the
        ' existing tabs and selection stay.
        If TabControl1.TabPages.Count <> PLC_Page_LogicData_List.Count Then
            '读入的程序页数不同：重建页签
            Dim loaded = is_load
            ' Cleared so the selection changes made by clearing and adding tabs do not call
            ' WriteValue or ReadValue again. It is restored afterwards to its earlier value.
            is_load = False
            TabControl1.TabPages.Clear()
            For i As Integer = 0 To PLC_Page_LogicData_List.Count - 1
                TabControl1.TabPages.Add(CStr(i + 1))
            Next
            TabControl1.SelectedIndex = PLC_Page_Current_PageNum
            is_load = loaded
        End If
        Dim page = PLC_Page_LogicData_List(PLC_Page_Current_PageNum)
        ' The page's rows are drawn from insert position 0 into the emptied panel. An empty page
        ' draws nothing.
        If page IsNot Nothing Then DrawLadder(page, page.GetLength(0), 0)
        For i As Integer = 0 To TabControl1.TabPages.Count - 1
            ' Pages without a stored name get "", so a shorter name list still labels every tab.
            Dim name As String = If(i < PLC_Page_TabName_List.Count, PLC_Page_TabName_List(i), "")
            SetTabName(TabControl1.TabPages(i), name)
        Next
        ' The insertion marker from an earlier drag is hidden after the redraw.
        If PLC_Define.MarkLine IsNot Nothing Then PLC_Define.MarkLine.Visible = False
    End Sub

    Private Sub SetTabName(ByVal t As TabPage, ByVal name As String)
        ' An empty name is kept as a Nothing Tag, which TabNames and WriteValue turn back into "".
        ' The text is the 1-based position plus the name, e.g. "3 Main" for a third tab named
        ' Main, or just "3".
        t.Tag = If(name = "", Nothing, name)
        t.Text = (TabControl1.TabPages.IndexOf(t) + 1) & If(name = "", "", " " & name)
    End Sub

    Private Sub Linguister()
        ' Each call passes one-element arrays and index 0, so GetLanString chooses among the three
        ' texts given.
        Dim T = Function(c As String, tw As String, en As String) Common_HPM6.GetLanString(0, {c}, {tw}, {en})
        Me.Text = T("PLC编程", "PLC編程", "PLC Programming")
        tsmRename.Text = T("重命名", "重命名", "Rename")
        tsmSave.Text = T("保存页", "保存頁", "Save Page")
        tsmClear.Text = T("清空页", "清空頁", "Clear Page")
        tsmDelete.Text = T("删除页", "刪除頁", "Delete Page")
        tsmInsert.Text = T("插入页", "插入頁", "Insert Page")
        tsmMoveLeft.Text = T("左移", "左移", "Move Left")
        tsmMoveRight.Text = T("右移", "右移", "Move Right")
        tsmPaste.Text = T("粘贴", "粘貼", "Paste")
        btnAddPage.Text = "+"
        TSBOpen.Text = T("打开", "打開", "Open")
        TSBSearch.Text = T("查看", "查看", "View")
        PLC_NewLabel.Text = T("标签", "標籤", "Label")
        PLC_NewVariable.Text = T("公式", "公式", "Formula")
        TSBTimer.Text = T("定时器", "定時器", "Timers")
        TSBCounter.Text = T("计数器", "計數器", "Counters")
        TSBFun.Text = T("功能函数", "功能函數", "Functions")
        TSBDebug.Text = T("调试", "調試", "Debug")
        For i As Integer = 0 To ToolStrip1.Items.Count - 1
            ' A tool takes the string at its own index. Tools past the end of the string arrays
            ' keep their designer text.
            If i < PLC_Define.Str_ConditionType_C.Length Then ToolStrip1.Items(i).Text = Common_HPM6.GetLanString(i, PLC_Define.Str_ConditionType_C, PLC_Define.Str_ConditionType_TW, PLC_Define.Str_ConditionType_E)
        Next
        For i As Integer = 0 To ToolStrip2.Items.Count - 1
            If i < PLC_Define.Str_OUTType_C.Length Then ToolStrip2.Items(i).Text = Common_HPM6.GetLanString(i, PLC_Define.Str_OUTType_C, PLC_Define.Str_OUTType_TW, PLC_Define.Str_OUTType_E)
        Next
        ' The tool images are blank placeholders (My Project/Resources.resx), so the tools show their names.
        For Each ts In {ToolStrip1, ToolStrip2, ToolStrip3}
            For Each it As ToolStripItem In ts.Items
                it.DisplayStyle = ToolStripItemDisplayStyle.Text
            Next
        Next
    End Sub

    ''' <summary>Leaving a tab keeps its page; the chosen tab's page is drawn.</summary>
    Private Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As TabControlCancelEventArgs) Handles TabControl1.Selecting
        ' Selecting fires before the tab changes, while PLC_Page_Current_PageNum still names the
        ' page on screen, so that page is stored before the new one is drawn.
        If Not is_load Then Exit Sub
        WriteValue()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' SelectedIndex is -1 when there are no tabs. The newly selected page becomes current and
        ' is drawn from its stored rows.
        If Not is_load Or TabControl1.SelectedIndex < 0 Then Exit Sub
        PLC_Page_Current_PageNum = TabControl1.SelectedIndex
        ReadValue()
    End Sub

    ''' <summary>The tabs anew, one a page, with the names given (Mono's TabPages.Insert does not show).</summary>
    Private Sub RebuildTabs(ByVal Names As List(Of String))
        ' Held False while tabs are cleared and added, so those selection events neither save nor
        ' redraw. Callers call ReadValue themselves afterwards.
        is_load = False
        ' The given list becomes the stored name list itself.
        PLC_Page_TabName_List = Names
        TabControl1.TabPages.Clear()
        For i As Integer = 0 To PLC_Page_LogicData_List.Count - 1
            Dim t As New TabPage(CStr(i + 1))
            TabControl1.TabPages.Add(t)
            SetTabName(t, If(i < Names.Count, Names(i), ""))
        Next
        ' Selecting the current page here does not draw it, because is_load is still False.
        TabControl1.SelectedIndex = PLC_Page_Current_PageNum
        is_load = True
    End Sub

    Private Function TabNames() As List(Of String)
        ' Names are read back from the tab Tags, one per tab in order, with "" for untagged tabs.
        Return TabControl1.TabPages.Cast(Of TabPage)().Select(Function(t) If(t.Tag Is Nothing, "", t.Tag.ToString)).ToList()
    End Function

    ''' <summary>Adds an empty page (at the end, or after the current one with tsmInsert).</summary>
    Private Sub AddPage(ByVal index As Integer)
        ' The page on screen is stored first, so its edits survive the rebuild.
        WriteValue()
        Dim names = TabNames()
        ' index may equal Count, which appends the new page.
        PLC_Page_LogicData_List.Insert(index, Nothing)
        ' Math.Min keeps the insert in range even when the name list is shorter than the page
        ' list.
        names.Insert(Math.Min(index, names.Count), "")
        PLC_Page_Current_PageNum = index
        RebuildTabs(names)
        ' ReadValue draws the new, empty page. WriteValue then stores it as Nothing and refreshes
        ' PLC_Page_TabName_List from the tabs.
        ReadValue()
        WriteValue()
    End Sub

    Private Sub btnAddPage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddPage.Click
        ' Count is the index after the last page, so the new page is appended.
        AddPage(PLC_Page_LogicData_List.Count)
    End Sub

    Private Sub tsmInsert_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmInsert.Click
        ' E.g. with the second tab current (index 1), the new page goes in at index 2.
        AddPage(PLC_Page_Current_PageNum + 1)
    End Sub

    Private Sub tsmRename_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmRename.Click
        Dim t = TabControl1.SelectedTab
        If t Is Nothing Then Exit Sub
        ' InputBox returns "" when cancelled, which clears the page's name.
        Dim name As String = InputBox(tsmRename.Text, Me.Text, If(t.Tag Is Nothing, "", t.Tag.ToString))
        SetTabName(t, name.Trim)
        ' WriteValue also copies the new name into PLC_Page_TabName_List.
        WriteValue()
    End Sub

    Private Sub tsmClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmClear.Click
        If MsgBox(Info(info_Text.确定删除吗), MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, Info(info_Text.警告)) <> MsgBoxResult.Ok Then Exit Sub
        ' Only the stored rows are dropped; the tab and its name stay. ReadValue then shows the
        ' empty page.
        PLC_Page_LogicData_List(PLC_Page_Current_PageNum) = Nothing
        ReadValue()
    End Sub

    ''' <summary>Deletes the current page; the last page is emptied instead.</summary>
    Private Sub tsmDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmDelete.Click
        If MsgBox(Info(info_Text.确定删除吗), MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, Info(info_Text.警告)) <> MsgBoxResult.Ok Then Exit Sub
        Dim idx As Integer = PLC_Page_Current_PageNum
        ' The only page is emptied rather than removed, keeping the list at one entry or more.
        If PLC_Page_LogicData_List.Count <= 1 Then
            PLC_Page_LogicData_List(0) = Nothing
            ReadValue()
            Exit Sub
        End If
        Dim names = TabNames()
        PLC_Page_LogicData_List.RemoveAt(idx)
        names.RemoveAt(idx)
        ' The page that followed the deleted one takes its index. Deleting the last of four (index
        ' 3) moves to index 2.
        PLC_Page_Current_PageNum = Math.Min(idx, PLC_Page_LogicData_List.Count - 1)
        RebuildTabs(names)
        ReadValue()
        WriteValue()
    End Sub

    Private Sub MovePage(ByVal delta As Integer)
        Dim idx As Integer = PLC_Page_Current_PageNum
        Dim other As Integer = idx + delta
        ' A move past either end does nothing.
        If other < 0 Or other > PLC_Page_LogicData_List.Count - 1 Then Exit Sub
        ' The page is stored before the swap so its current edits travel with it.
        WriteValue()
        Dim d = PLC_Page_LogicData_List(idx)
        PLC_Page_LogicData_List(idx) = PLC_Page_LogicData_List(other)
        PLC_Page_LogicData_List(other) = d
        Dim names = TabNames()
        Dim n = names(idx)
        names(idx) = names(other)
        names(other) = n
        ' The moved page stays current at its new place.
        PLC_Page_Current_PageNum = other
        RebuildTabs(names)
        ReadValue()
        WriteValue()
    End Sub

    Private Sub tsmMoveLeft_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmMoveLeft.Click
        MovePage(-1)
    End Sub

    Private Sub tsmMoveRight_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmMoveRight.Click
        MovePage(1)
    End Sub

    ''' <summary>Saves the current page as a .plca file (one byte a line, as a rung's save does).</summary>
    Private Sub tsmSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmSave.Click
        ' The page is stored first so the file matches the screen. An empty page shows no dialog
        ' and saves nothing.
        WriteValue()
        Dim page = PLC_Page_LogicData_List(PLC_Page_Current_PageNum)
        If page Is Nothing Then Exit Sub
        Using dlg As New SaveFileDialog With {.Filter = "PLCA(*.plca)|*.plca"}
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim lines As New List(Of String)
            ' For Each over a two-dimensional array goes row by row, so the file holds row 0's 16
            ' bytes, then row 1's, and so on.
            For Each b As Byte In page
                lines.Add(CStr(b))
            Next
            File.WriteAllLines(dlg.FileName, lines)
            MsgBox(Info(info_Text.文件保存成功), MsgBoxStyle.Information, Info(info_Text.保存))
        End Using
    End Sub

    ''' <summary>Opens a .plca file and adds its rows at the end of the page.</summary>
    Private Sub TSBOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSBOpen.Click
        Using dlg As New OpenFileDialog With {.Filter = "PLCA(*.plca)|*.plca"}
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' Blank lines are skipped, and Val reads the leading number of each remaining line.
            Dim vals = File.ReadAllLines(dlg.FileName).Where(Function(l) l.Trim <> "").Select(Function(l) CByte(Val(l))).ToArray()
            ' Only whole rows are used. 40 values give two rows, and the last 8 values are
            ' dropped.
            Dim rows As Integer = vals.Length \ 16
            If rows = 0 Then Exit Sub
            Dim d(rows - 1, 15) As Byte
            For i As Integer = 0 To rows * 16 - 1
                ' Value i goes to row i \ 16, column i Mod 16; value 17 lands at row 1, column 1.
                d(i \ 16, i Mod 16) = vals(i)
            Next
            ' The rows are drawn after the last item on the page, then stored.
            DrawLadder(d, rows, FLPMain.Controls.Count)
            WriteValue()
        End Using
    End Sub

    ''' <summary>Shows the encoded rows of the page (the listing of Button1).</summary>
    Private Sub TSBSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSBSearch.Click
        ' The listing is rebuilt before the panel's visibility is toggled.
        Button1_Click(sender, e)
        Panel2.Visible = Not Panel2.Visible
    End Sub
#End Region

#Region "程序元素"
    Private Sub ContextMenuStrip2_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' Paste is offered only when the copied data has at least one row.
        tsmPaste.Enabled = PLC_Page_CopyPLC_Data IsNot Nothing AndAlso PLC_Page_CopyPLC_Data.GetLength(0) > 0
    End Sub

    ''' <summary>Pastes the copied rung, label or formula at the end of the page.</summary>
    Private Sub tsmPaste_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmPaste.Click
        If PLC_Page_CopyPLC_Data Is Nothing OrElse PLC_Page_CopyPLC_Data.GetLength(0) = 0 Then Exit Sub
        ' Drawn after the last item. The stored page changes at the next WriteValue.
        DrawLadder(PLC_Page_CopyPLC_Data, PLC_Page_CopyPLC_Data.GetLength(0), FLPMain.Controls.Count)
    End Sub

    Private Sub PLC_NewLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PLC_NewLabel.Click
        Dim lbl As New PLC_Label
        FLPMain.Controls.Add(lbl)
        PLC_ObjList.Add(lbl)
    End Sub

    ''' <summary>A new formula row takes the first variable number not used on the page.</summary>
    Private Sub PLC_NewVariable_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PLC_NewVariable.Click
        Dim used = FLPMain.Controls.OfType(Of PLC_Variable).Select(Function(v) CInt(v.VarIndex)).ToList()
        ' Takes the first of 0 to 39 not used on the page. Used {0, 1, 3} gives 2, named X3. When
        ' all forty are used, FirstOrDefault yields 0.
        Dim idx As Integer = Enumerable.Range(0, 40).FirstOrDefault(Function(i) Not used.Contains(i))
        Dim pv As New PLC_Variable
        pv.VarIndex = CByte(idx)
        pv.VarName = "X" & (idx + 1)
        FLPMain.Controls.Add(pv)
        PLC_ObjList.Add(pv)
    End Sub

    Private Sub TSBDebug_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSBDebug.Click
        ' The page is stored so the monitor works from the rows on screen.
        WriteValue()
        My.Forms.Frm_PLC_Monitor.Show()
        My.Forms.Frm_PLC_Monitor.BringToFront()
    End Sub

    ''' <summary>
    ''' A click on a condition tool (the tools stand in the order of Enum_NodeConditionType) places
    ''' the condition without dragging, where Mono's drag-and-drop does not reach the ladder: after
    ''' the selected contact (in parallel below it while Ctrl is held), at the end of the selected
    ''' rung, or as a new rung at the end of the page.
    ''' </summary>
    Private Sub ConditionTool_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim nd As New PLC_Condition_Node
        nd.NodePolarity = Enum_NodePolarity.NormallyOpen
        nd.NodeConditionType = ToolStrip1.Items.IndexOf(sender)
        nd.LblTop.Text = ""
        Dim target = PLC_Condition_Node.CurrentNode
        ' The rung is the selected contact's panel while that contact is alive. Otherwise it is
        ' the last selected rung panel.
        Dim pnl As Panel = If(target IsNot Nothing AndAlso Not target.IsDisposed, TryCast(target.Parent, Panel), PLC_Condition_Node.CurrentPNL)
        ' Without a live rung known to PLC_Information, the condition starts a new rung without
        ' outputs at the end of the page.
        If pnl Is Nothing OrElse pnl.IsDisposed OrElse PLC_Information.FindInfoClass(pnl) Is Nothing Then
            FLPMain.Controls.Add(CreateRung(nd, New List(Of PLC_OUT_Node)))
            Exit Sub
        End If
        Dim info = PLC_Information.FindInfoClass(pnl)
        ' A contact inside this rung gets the new one beside it. Otherwise the whole condition
        ' tree is joined with the new node in series.
        If target IsNot Nothing AndAlso target.Parent Is pnl Then
            target.InsertNode(nd, If((Control.ModifierKeys And Keys.Control) = Keys.Control, Enum_NodeType.OR_P, Enum_NodeType.AND_S))
            ' The rung is redrawn from the root of the changed tree.
            PLC_Condition_Node.DrawRung(info, target.RootNode)
        Else
            PLC_Condition_Node.DrawRung(info, PLC_Condition_Node.Combine(info.FirstLeafNode.RootNode, nd, Enum_NodeType.AND_S))
        End If
    End Sub

    ''' <summary>A click on an output tool (in the order of Enum_OutType) adds the output to the selected rung.</summary>
    Private Sub OutputTool_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim target = PLC_Condition_Node.CurrentNode
        Dim pnl As Panel = If(target IsNot Nothing AndAlso Not target.IsDisposed, TryCast(target.Parent, Panel), PLC_Condition_Node.CurrentPNL)
        ' An output needs a rung; with none selected the click is ignored.
        If pnl Is Nothing OrElse pnl.IsDisposed OrElse PLC_Information.FindInfoClass(pnl) Is Nothing Then Exit Sub
        Dim info = PLC_Information.FindInfoClass(pnl)
        Dim o As New PLC_OUT_Node
        o.OUTType = ToolStrip2.Items.IndexOf(sender)
        o.SetText()
        ' Inserting at the list's count appends the output after the rung's existing outputs.
        info.InsertToOUTList(o, info.PLC_OUT_NodeList.Count)
        PLC_Condition_Node.DrawRung(info, info.FirstLeafNode.RootNode)
    End Sub

    Private Sub PLC_FlagTest_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim dragSize As Size = SystemInformation.DragSize
        ' The box is centred on the press. For example, a 4 by 4 drag size and a press at (10, 20)
        ' give a box at (8, 18).
        dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
    End Sub

    Private Sub PLC_OUT_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim dragSize As Size = SystemInformation.DragSize
        dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
    End Sub

    ''' <summary>The insertion marker follows the program item under the cursor.</summary>
    Private Sub FLPMain_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles FLPMain.DragOver
        ' Only conditions, labels, formulas and rung panels can be dropped; any other data shows
        ' no drop effect.
        If Not e.Data.GetDataPresent(GetType(PLC_Condition_Node)) And Not e.Data.GetDataPresent(GetType(PLC_Label)) And Not e.Data.GetDataPresent(GetType(PLC_Variable)) And Not e.Data.GetDataPresent(GetType(Panel)) Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If
        ' A condition from the toolbox is copied, while items already on the page are moved.
        e.Effect = If(e.Data.GetDataPresent(GetType(PLC_Condition_Node)), DragDropEffects.Copy, DragDropEffects.Move)
        Dim pt = FLPMain.PointToClient(New Point(e.X, e.Y))
        WillInsertOBJ = Nothing
        For Each c As Control In FLPMain.Controls
            ' Picks the last item whose top is at or above the pointer, read in child order. A
            ' pointer between the first and second items picks the first; above all items, none.
            If pt.Y >= c.Top Then WillInsertOBJ = c
        Next
        If WillInsertOBJ Is Nothing Then
            ' With no item above the pointer, the marker goes to the top of the page.
            PicLine.Location = New System.Drawing.Point(5, 0)
            PicLine.Visible = True
            PicLine.BringToFront()
        Else
            CommonFun.SetPicLineLocation(WillInsertOBJ, 1)
        End If
    End Sub

    ''' <summary>
    ''' A condition dropped between the program items starts a new rung there; a label, formula
    ''' or rung dragged here moves to that place.
    ''' </summary>
    Private Sub FLPMain_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles FLPMain.DragDrop
        PicLine.Visible = False
        ' The drop goes right after the marked item, or at the start when no item is marked or it
        ' has left the panel.
        Dim index As Integer = If(WillInsertOBJ Is Nothing OrElse Not FLPMain.Controls.Contains(WillInsertOBJ), 0, FLPMain.Controls.GetChildIndex(WillInsertOBJ) + 1)
        If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
            Dim nd As PLC_Condition_Node = e.Data.GetData(GetType(PLC_Condition_Node))
            Dim pnl = CreateRung(nd, New List(Of PLC_OUT_Node))
            FLPMain.Controls.Add(pnl)
            ' Add puts the rung at the end, and SetChildIndex moves it into place. Min keeps the
            ' index within the children.
            FLPMain.Controls.SetChildIndex(pnl, Math.Min(index, FLPMain.Controls.Count - 1))
        Else
            For Each t In {GetType(PLC_Label), GetType(PLC_Variable), GetType(Panel)}
                If e.Data.GetDataPresent(t) Then
                    Dim c As Control = e.Data.GetData(t)
                    ' Only controls already in this panel are moved; other dragged controls are
                    ' ignored.
                    If FLPMain.Controls.Contains(c) Then FLPMain.Controls.SetChildIndex(c, Math.Min(index, FLPMain.Controls.Count - 1))
                End If
            Next
        End If
        ' The drag state shared through PLC_Condition_Node is reset once the drop is handled.
        PLC_Condition_Node.DragNode = Nothing
        PLC_Condition_Node.EnterOtherMove = False
    End Sub
#End Region
End Class
