Imports NorleNix.Common

''' <summary>
''' One node of a rung's condition tree. A Leaf is a contact shown on the rung; AND_S (series) and
''' OR_P (parallel) nodes only group their ChildNodes and are never placed on the panel. Nodes shown
''' as Display_Line are the horizontal fillers of a short parallel branch (PLC_Information keeps them
''' in HorizontalLineList); they are not part of any tree.
''' </summary>
Public Class PLC_Condition_Node
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shared by every node on every rung, so only one condition is selected at a time;
    ''' Node_MouseDown clears the old selection before it sets this.
    ''' </summary>
    Public Shared CurrentNode As PLC_Condition_Node   '当前选中的条件
    Public Shared CurrentPNL As Panel                 '当前选中的阶梯
    ''' <summary>
    ''' The node currently marked red as a drop target; Node_DragEnter clears the previous one
    ''' through MoveCoverDragNode before it takes the new one, and Node_DragDrop resets it to
    ''' Nothing.
    ''' </summary>
    Public Shared DragNode As PLC_Condition_Node      '正在拖动的条件
    Public Shared EnterOtherMove As Boolean
    Public Shared RightPnlLeave As Boolean

    Public Const NodeWidth As Integer = 97
    ''' <summary>
    ''' One column is a node's width plus a 4-pixel gap, so column c starts at x = 125 + c * 101,
    ''' for example 327 for column 2.
    ''' </summary>
    Public Const XStep As Integer = 4 + 97
    ''' <summary>
    ''' One row of the rung is 79 pixels; row r starts at y = r * 79 and every node is exactly this
    ''' tall.
    ''' </summary>
    Public Const YStep As Integer = 39 + 40
    ''' <summary>
    ''' The y of the rung's horizontal wire; the drawing code uses LineY + 1 = 38, the middle of a
    ''' 3-pixel pen.
    ''' </summary>
    Public Const LineY As Integer = 37

    Public NodeType As Enum_NodeType = Enum_NodeType.Leaf
    Public NodeConditionType As Enum_NodeConditionType
    Public NodePolarity As Enum_NodePolarity
    Public NodeDisplayType As Enum_NodeDisplayType = Enum_NodeDisplayType.Display_Normal
    Public ParentNode As PLC_Condition_Node
    Public ChildNodes As New List(Of PLC_Condition_Node)

    '条件的数据（各类型只用其中几个，见 LaddertoI）
    Public Source As UShort
    Public Counter As Byte
    Public Timer As Byte
    Public Instrument As Byte
    Public InstrumentOperator_ID As Byte
    Public Operator_Value1 As Integer
    Public Operator_Value2 As Integer
    Public VariableNum As Byte
    Public VariableOperator_ID As Byte
    Public VariableValue1 As Integer
    Public VariableValue2 As Integer
    Public StartTime As UShort
    Public EndTime As UShort
    Public DayOfWeek As Byte
    Public DayOfMonth As UInteger
    Public WeekInMonth As Byte
    Public Month As UShort
    Public Year As Byte
    Public Buttons As UShort
    Public Parameter_Address As UShort

    Public WithEvents LblTop As New Label
    Public WithEvents LblBottom As New Label
    Public WithEvents PicContact As New PictureBox

    ''' <summary>
    ''' The node is stacked as top label (y 0–24), contact picture (24–52) and bottom label (52–76)
    ''' inside a 79-pixel height. The bottom label starts hidden. AllowDrop lets other conditions
    ''' and outputs be dropped on a contact.
    ''' </summary>
    Public Sub New()
        Me.Size = New Size(NodeWidth, YStep)
        Me.BackColor = Color.Transparent
        Me.AllowDrop = True
        LblTop.AutoSize = False
        LblTop.TextAlign = ContentAlignment.BottomCenter
        LblTop.SetBounds(0, 0, NodeWidth, 24)
        LblTop.Font = New Font("宋体", 9.0!)
        PicContact.SetBounds(0, 24, NodeWidth, 28)
        LblBottom.AutoSize = False
        LblBottom.TextAlign = ContentAlignment.TopCenter
        LblBottom.SetBounds(0, 52, NodeWidth, 24)
        LblBottom.Font = New Font("宋体", 9.0!)
        Me.Controls.Add(LblTop)
        Me.Controls.Add(PicContact)
        Me.Controls.Add(LblBottom)
        LblBottom.Visible = False
    End Sub

    ''' <summary>The top node of this node's tree.</summary>
    Public ReadOnly Property RootNode() As PLC_Condition_Node
        Get
            ' Walks ParentNode links upward; a node with no parent is its own root.
            Dim nd As PLC_Condition_Node = Me
            Do While nd.ParentNode IsNot Nothing
                nd = nd.ParentNode
            Loop
            Return nd
        End Get
    End Property

    Public ReadOnly Property FirstNode() As PLC_Condition_Node
        Get
            ' A leaf has no children, so this is Nothing for every leaf.
            If ChildNodes.Count = 0 Then Return Nothing
            Return ChildNodes(0)
        End Get
    End Property

    ''' <summary>Columns the node takes: 1 for a leaf, the sum in series, the widest in parallel.</summary>
    Public ReadOnly Property XMaxNums() As Integer
        Get
            Select Case NodeType
                Case Enum_NodeType.Leaf
                    Return 1
                Case Enum_NodeType.AND_S
                    ' Example: AND_S of a leaf and an OR_P whose widest child is 2 columns gives 1
                    ' + 2 = 3. Group cases rely on ChildNodes being non-empty, since Sum of
                    ' nothing is 0 and Max of nothing throws.
                    Return ChildNodes.Sum(Function(c) c.XMaxNums)
                Case Else
                    Return ChildNodes.Max(Function(c) c.XMaxNums)
            End Select
        End Get
    End Property

    ''' <summary>Rows the node takes: 1 for a leaf, the highest in series, the sum in parallel.</summary>
    Public ReadOnly Property YMaxNums() As Integer
        Get
            Select Case NodeType
                Case Enum_NodeType.Leaf
                    Return 1
                Case Enum_NodeType.AND_S
                    Return ChildNodes.Max(Function(c) c.YMaxNums)
                Case Else
                    Return ChildNodes.Sum(Function(c) c.YMaxNums)
            End Select
        End Get
    End Property

    ''' <summary>Every leaf under this node, left to right, top to bottom.</summary>
    Public Function Leaves() As List(Of PLC_Condition_Node)
        Dim lst As New List(Of PLC_Condition_Node)
        ' Recursion visits children in list order, so the leaves come out in the same order
        ' PlaceNode lays them out.
        If NodeType = Enum_NodeType.Leaf Then
            lst.Add(Me)
        Else
            For Each c In ChildNodes
                lst.AddRange(c.Leaves())
            Next
        End If
        Return lst
    End Function

#Region "画图"
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using pen As New Pen(Color.Black, 3)
            ' Filler nodes draw one wire across Width + 4 so it closes the 4-pixel gap to the next
            ' column and meets the following contact.
            If NodeDisplayType = Enum_NodeDisplayType.Display_Line Or NodeDisplayType = Enum_NodeDisplayType.Display_LineLast Then
                e.Graphics.DrawLine(pen, 0, LineY + 1, Width + 4, LineY + 1)
                Exit Sub
            End If
            '触点：两段引线和两条竖线，常闭时加一条斜线
            e.Graphics.DrawLine(pen, -4, LineY + 1, 36, LineY + 1)
            e.Graphics.DrawLine(pen, 61, LineY + 1, Width, LineY + 1)
        End Using
    End Sub

    Private Sub PicContact_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PicContact.Paint
        Using pen As New Pen(Color.Black, 3)
            ' Converts the wire's y to picture-box coordinates: 38 - 24 = 14, so the leads line up
            ' with the wire drawn on neighbouring controls.
            Dim y As Integer = LineY + 1 - PicContact.Top
            e.Graphics.DrawLine(pen, 0, y, 36, y)
            e.Graphics.DrawLine(pen, 61, y, PicContact.Width, y)
            ' The two contact bars sit at x 37 and 60, between the lead ends at 36 and 61.
            e.Graphics.DrawLine(pen, 37, 2, 37, PicContact.Height - 2)
            e.Graphics.DrawLine(pen, 60, 2, 60, PicContact.Height - 2)
            ' Normally closed contacts get a diagonal from (40, Height - 3) up to (57, 3) across
            ' the bars; open contacts have none.
            If NodePolarity = Enum_NodePolarity.NormallyClosed Then
                e.Graphics.DrawLine(pen, 40, PicContact.Height - 3, 57, 3)
            End If
        End Using
    End Sub

    Public Sub SetNodeColor(ByVal c As Enum_NodeColor)
        Select Case c
            ' Red marks a drop target during a drag, Blue the selected node; every other value
            ' restores the transparent background.
            Case Enum_NodeColor.Red
                Me.BackColor = Color.LightCoral
            Case Enum_NodeColor.Blue
                Me.BackColor = Color.LightSkyBlue
            Case Else
                Me.BackColor = Color.Transparent
        End Select
    End Sub
#End Region

#Region "树的编辑"
    ''' <summary>Puts node into the place of old in old's parent (or makes it a root).</summary>
    Private Shared Sub ReplaceNode(ByVal old As PLC_Condition_Node, ByVal node As PLC_Condition_Node)
        ' Only the parent's slot is rewritten. old's own children are left as they are, and old
        ' becomes detached, with no parent.
        Dim p = old.ParentNode
        node.ParentNode = p
        If p IsNot Nothing Then
            p.ChildNodes(p.ChildNodes.IndexOf(old)) = node
        End If
        old.ParentNode = Nothing
    End Sub

    ''' <summary>
    ''' Joins b to a in series (AND_S) or in parallel (OR_P) and returns the node holding both.
    ''' A group of the same kind takes the other's children, so the tree stays flat.
    ''' </summary>
    Public Shared Function Combine(ByVal a As PLC_Condition_Node, ByVal b As PLC_Condition_Node, ByVal kind As Enum_NodeType) As PLC_Condition_Node
        Dim grp As PLC_Condition_Node
        ' Reusing a group of the same kind keeps series inside series flat, so its columns and
        ' instruction rows stay simple.
        If a.NodeType = kind Then
            grp = a
        Else
            ' Otherwise a new group takes a's slot in a's parent first, then adopts a. Example:
            ' leaf A inside an OR_P, combined with B as AND_S, becomes OR_P[..., AND_S[A, B],
            ' ...].
            grp = New PLC_Condition_Node With {.NodeType = kind}
            ReplaceNode(a, grp)
            grp.ChildNodes.Add(a)
            a.ParentNode = grp
        End If
        If b.NodeType = kind Then
            ' A same-kind b is dissolved: its children are re-parented and appended in order, and
            ' b itself is not placed in the tree.
            For Each c In b.ChildNodes
                c.ParentNode = grp
                grp.ChildNodes.Add(c)
            Next
        Else
            b.ParentNode = grp
            grp.ChildNodes.Add(b)
        End If
        Return grp
    End Function

    ''' <summary>Places a new leaf after this one (series) or below it (parallel).</summary>
    Public Sub InsertNode(ByVal node As PLC_Condition_Node, ByVal kind As Enum_NodeType)
        Dim p = Me.ParentNode
        ' When the parent is already the wanted kind, the new leaf goes right after this one in
        ' that list. Otherwise Combine wraps this node and the new one in a new group in this
        ' node's slot; for example, a parallel insert under a leaf of a series gives AND_S[...,
        ' OR_P[Me, node], ...].
        If p IsNot Nothing AndAlso p.NodeType = kind Then
            node.ParentNode = p
            p.ChildNodes.Insert(p.ChildNodes.IndexOf(Me) + 1, node)
        Else
            Combine(Me, node, kind)
        End If
    End Sub

    ''' <summary>
    ''' Removes this leaf from its rung. A group left with one child is replaced by it; the last
    ''' condition of a rung takes the rung with it.
    ''' </summary>
    Public Sub DeleteMyself()
        Dim pnl As Panel = TryCast(Me.Parent, Panel)
        Dim p = Me.ParentNode
        ' A node without a parent is the only condition of its rung, so the whole rung panel is
        ' removed from its container and from the information list before both are disposed.
        If p Is Nothing Then
            If pnl IsNot Nothing Then
                Dim info = PLC_Information.FindInfoClass(pnl)
                If pnl.Parent IsNot Nothing Then pnl.Parent.Controls.Remove(pnl)
                If info IsNot Nothing Then info.DeleteFromInfoList()
                pnl.Dispose()
            End If
            Me.Dispose()
            Exit Sub
        End If
        p.ChildNodes.Remove(Me)
        Me.ParentNode = Nothing
        Dim anchor As PLC_Condition_Node = p
        ' A group left with one child has no meaning any more, so that child takes the group's
        ' place in the grandparent.
        If p.ChildNodes.Count = 1 Then
            Dim only = p.ChildNodes(0)
            p.ChildNodes.Clear()
            ReplaceNode(p, only)
            anchor = only
            '同类的组合并到上一层
            If only.ParentNode IsNot Nothing AndAlso only.NodeType <> Enum_NodeType.Leaf AndAlso only.NodeType = only.ParentNode.NodeType Then
                Dim gp = only.ParentNode
                Dim idx = gp.ChildNodes.IndexOf(only)
                gp.ChildNodes.RemoveAt(idx)
                For Each c In only.ChildNodes
                    c.ParentNode = gp
                    gp.ChildNodes.Insert(idx, c)
                    idx += 1
                Next
                ' anchor is some node still in the tree, so RootNode below reaches the rung's
                ' current root even after the old root was replaced.
                anchor = gp
            End If
        End If
        If pnl IsNot Nothing Then
            pnl.Controls.Remove(Me)
            Dim info = PLC_Information.FindInfoClass(pnl)
            ' The layout is rebuilt from the root, because removing one contact can shift every
            ' column and row after it.
            If info IsNot Nothing Then DrawRung(info, anchor.RootNode)
        End If
        Me.Dispose()
    End Sub
#End Region

#Region "阶梯布局"
    ''' <summary>
    ''' Places the leaves of root on the rung panel of info, fills short parallel branches with
    ''' horizontal lines, joins branches with vertical lines, then places the outputs.
    ''' </summary>
    Public Shared Sub DrawRung(ByVal info As PLC_Information, ByVal root As PLC_Condition_Node)
        Dim pnl = info.ParentPNL
        pnl.SuspendLayout()
        ' All fillers and vertical bars are rebuilt on each call, so those from the last layout
        ' are removed and disposed first. Leaf nodes are kept and only moved.
        For Each l In info.HorizontalLineList
            pnl.Controls.Remove(l)
            l.Dispose()
        Next
        info.HorizontalLineList.Clear()
        For Each l In info.VerticalLineList
            pnl.Controls.Remove(l)
            l.Dispose()
        Next
        info.VerticalLineList.Clear()
        ' The root starts at column 0, row 0, and is given its full width.
        PlaceNode(info, root, 0, 0, root.XMaxNums)
        '最后一列到输出的连线
        If info.PLC_OUT_NodeList.Count > 0 Then
            ' A short wire from the end of the last column toward the outputs. It sits in
            ' VerticalLineList so the next redraw removes it with the bars. Its width is 128 - 101
            ' + 4 = 31.
            Dim lead As New Label With {.BackColor = Color.Black, .AutoSize = False, .Height = 3}
            lead.Location = New Point(125 + root.XMaxNums * XStep - 4, LineY)
            lead.Width = 128 - XStep + 4
            info.VerticalLineList.Add(lead)
            pnl.Controls.Add(lead)
        End If
        Dim rows = root.YMaxNums
        ' The panel is as tall as the larger of the condition rows and the output count. Example:
        ' 2 rows and 3 outputs give 3 * 79 + 2 = 239.
        pnl.Height = Math.Max(rows, info.PLC_OUT_NodeList.Count) * YStep + 2
        ' Example: 3 columns give 125 + 303 + 128 + 160 = 716 pixels.
        pnl.Width = 125 + root.XMaxNums * XStep + 128 + 160
        pnl.ResumeLayout()
        ' Outputs are laid out last, after the panel size is set from the conditions.
        info.CreateOUTLadder()
    End Sub

    Private Shared Sub PlaceNode(ByVal info As PLC_Information, ByVal node As PLC_Condition_Node, ByVal col As Integer, ByVal row As Integer, ByVal width As Integer)
        Dim pnl = info.ParentPNL
        Select Case node.NodeType
            Case Enum_NodeType.Leaf
                ' Reset to a normal contact, since a leaf may have been a filler or may be placed
                ' for the first time.
                node.NodeDisplayType = Enum_NodeDisplayType.Display_Normal
                If Not pnl.Controls.Contains(node) Then pnl.Controls.Add(node)
                node.Location = New Point(125 + col * XStep, row * YStep)
                ' A leaf narrower than its slot is padded with horizontal fillers. Example: a leaf
                ' at column 1 in a 2-wide branch gets one filler at column 2.
                For c As Integer = col + 1 To col + width - 1
                    AddHLine(info, c, row)
                Next
            Case Enum_NodeType.AND_S
                Dim c As Integer = col
                For i As Integer = 0 To node.ChildNodes.Count - 1
                    Dim ch = node.ChildNodes(i)
                    Dim w = ch.XMaxNums
                    '最后一个子节点占满剩余的宽度
                    If i = node.ChildNodes.Count - 1 Then w = width - (c - col)
                    PlaceNode(info, ch, c, row, w)
                    c += ch.XMaxNums
                Next
            Case Else
                Dim r As Integer = row
                For Each ch In node.ChildNodes
                    ' Every parallel branch gets the full width of the group, so short branches
                    ' are padded out to the same right edge.
                    PlaceNode(info, ch, col, r, width)
                    r += ch.YMaxNums
                Next
                ' The bars run from the first branch's row down to the row where the last branch
                ' starts. Example: branches of 1 and 1 rows starting at row 0 give lastRow = 2 - 1
                ' = 1.
                Dim lastRow = r - node.ChildNodes(node.ChildNodes.Count - 1).YMaxNums
                ' The left bar sits 2 pixels before the group's first column. The right bar sits
                ' just before the gap after its last column. Example: col 1, width 2 gives x 224
                ' and 422.
                AddVLine(info, 125 + col * XStep - 2, row, lastRow)
                AddVLine(info, 125 + (col + width) * XStep - 4 - 2, row, lastRow)
        End Select
    End Sub

    Private Shared Sub AddHLine(ByVal info As PLC_Information, ByVal col As Integer, ByVal row As Integer)
        ' A filler reuses the node control with its label and contact hidden. AllowDrop is off, so
        ' nothing can be dropped onto a filler.
        Dim ln As New PLC_Condition_Node With {.NodeDisplayType = Enum_NodeDisplayType.Display_Line}
        ln.LblTop.Visible = False
        ln.PicContact.Visible = False
        ln.AllowDrop = False
        ln.Location = New Point(125 + col * XStep, row * YStep)
        info.HorizontalLineList.Add(ln)
        info.ParentPNL.Controls.Add(ln)
    End Sub

    Private Shared Sub AddVLine(ByVal info As PLC_Information, ByVal x As Integer, ByVal row1 As Integer, ByVal row2 As Integer)
        Dim v As New Label With {.BackColor = Color.Black, .Width = 3, .AutoSize = False}
        v.Location = New Point(x, row1 * YStep + LineY)
        ' The bar spans whole rows plus the pen width. Example: rows 0 to 1 give 79 + 3 = 82
        ' pixels starting at y 37.
        v.Height = (row2 - row1) * YStep + 3
        info.VerticalLineList.Add(v)
        info.ParentPNL.Controls.Add(v)
        ' Brought to the front so it is drawn above the node controls it crosses.
        v.BringToFront()
    End Sub
#End Region

#Region "指令表"
    ''' <summary>
    ''' Writes the tree under Node as 16-byte instruction rows (LD/AND/OR with their NOT forms for
    ''' leaves, ANDLD/ORLD to join groups), from row Index + 1 on; Index ends on the last row.
    ''' Bytes 0-1 hold the 1-based row number, byte 2 = 1 (rung row), byte 3 the LogicType, byte 4
    ''' the condition type and bytes 5-15 its data as RestoreNode reads them.
    ''' </summary>
    Public Shared Sub LaddertoI(ByVal Node As PLC_Condition_Node, ByRef PLC_Data(,) As Byte, ByRef Index As Integer)
        ' Index is ByRef and shared across the recursion. Each row written advances it by one, so
        ' the caller's array needs one row per leaf and per join.
        If Node Is Nothing Then Exit Sub
        Select Case Node.NodeType
            Case Enum_NodeType.Leaf
                ' A leaf as the first item of a group (or as the whole rung) loads with LD, or
                ' LDNOT when normally closed.
                WriteLeaf(Node, PLC_Data, Index, IIf(Node.NodePolarity = Enum_NodePolarity.NormallyClosed, LogicType.LDNOT, LogicType.LD))
            Case Else
                Dim serial As Boolean = Node.NodeType = Enum_NodeType.AND_S
                ' The first child always starts a new value with LD/LDNOT. Later leaf children are
                ' folded in directly with AND/OR forms.
                LaddertoI(Node.ChildNodes(0), PLC_Data, Index)
                For i As Integer = 1 To Node.ChildNodes.Count - 1
                    Dim ch = Node.ChildNodes(i)
                    If ch.NodeType = Enum_NodeType.Leaf Then
                        Dim code As LogicType
                        If serial Then
                            code = IIf(ch.NodePolarity = Enum_NodePolarity.NormallyClosed, LogicType.ANDNOT, LogicType.AND_)
                        Else
                            code = IIf(ch.NodePolarity = Enum_NodePolarity.NormallyClosed, LogicType.ORNOT, LogicType.OR_)
                        End If
                        WriteLeaf(ch, PLC_Data, Index, code)
                    Else
                        ' A group child is written as its own block, starting with its own LD, and
                        ' then joined to what came before with ANDLD in series or ORLD in
                        ' parallel. Example: AND_S[A, OR_P[B, C]] gives LD A, LD B, OR C, ANDLD.
                        LaddertoI(ch, PLC_Data, Index)
                        Index += 1
                        WriteRowHead(PLC_Data, Index, IIf(serial, LogicType.ANDLD, LogicType.ORLD))
                        ' A join row carries no condition, so bytes 4–15 are zeroed.
                        For k As Integer = 4 To 15
                            PLC_Data(Index, k) = 0
                        Next
                    End If
                Next
        End Select
    End Sub

    Private Shared Sub WriteRowHead(ByVal d(,) As Byte, ByVal Index As Integer, ByVal code As LogicType)
        ' Row numbers are 1-based and little-endian. Example: Index 299 writes 300 as bytes 44 and
        ' 1.
        d(Index, 0) = (Index + 1) And 255
        d(Index, 1) = ((Index + 1) >> 8) And 255
        d(Index, 2) = 1
        d(Index, 3) = code
    End Sub

    Private Shared Sub PutInt32(ByVal d(,) As Byte, ByVal Index As Integer, ByVal at As Integer, ByVal v As Long)
        For k As Integer = 0 To 3
            ' Little-endian over four bytes. Since the value is a Long, a negative Integer comes
            ' out in two's complement; for example, -2 gives FE FF FF FF.
            d(Index, at + k) = (v >> (8 * k)) And 255
        Next
    End Sub

    Private Shared Sub WriteLeaf(ByVal n As PLC_Condition_Node, ByVal d(,) As Byte, ByRef Index As Integer, ByVal code As LogicType)
        Index += 1
        WriteRowHead(d, Index, code)
        ' Bytes 4–15 are cleared first, so bytes a condition type does not use are always zero.
        For k As Integer = 4 To 15
            d(Index, k) = 0
        Next
        ' Byte 4 holds the condition type. Each case below fills only the bytes that type uses:
        ' byte 5 (and 6) the item, byte 7 the operator, 8–15 the values or the date/time data.
        d(Index, 4) = n.NodeConditionType
        Select Case n.NodeConditionType
            Case Enum_NodeConditionType.输出标签
                d(Index, 5) = n.Source And 255
                d(Index, 6) = n.Source >> 8
                ' Writing an instruction that reads this source also sets its flag in
                ' PLC_Debug_Use_Flag.
                PLC_Debug_Use_Flag_Mark(n.Source)
            Case Enum_NodeConditionType.计数器
                d(Index, 5) = n.Counter
            Case Enum_NodeConditionType.定时器, Enum_NodeConditionType.周期定时器
                d(Index, 5) = n.Timer
            Case Enum_NodeConditionType.实时仪表值
                d(Index, 5) = n.Instrument
                d(Index, 7) = n.InstrumentOperator_ID
                PutInt32(d, Index, 8, n.Operator_Value1)
                PutInt32(d, Index, 12, n.Operator_Value2)
            Case Enum_NodeConditionType.变量, Enum_NodeConditionType.实时通讯
                d(Index, 5) = n.VariableNum
                d(Index, 7) = n.VariableOperator_ID
                PutInt32(d, Index, 8, n.VariableValue1)
                PutInt32(d, Index, 12, n.VariableValue2)
            Case Enum_NodeConditionType.时间段
                d(Index, 8) = n.StartTime And 255
                d(Index, 9) = n.StartTime >> 8
                d(Index, 10) = n.EndTime And 255
                d(Index, 11) = n.EndTime >> 8
            Case Enum_NodeConditionType.星期
                d(Index, 8) = n.DayOfWeek
            Case Enum_NodeConditionType.月份中的日期
                ' The 32-bit DayOfMonth value goes out whole as four bytes.
                PutInt32(d, Index, 8, n.DayOfMonth)
            Case Enum_NodeConditionType.月份中的周数
                d(Index, 8) = n.WeekInMonth
            Case Enum_NodeConditionType.一年中的月份
                d(Index, 8) = n.Month And 255
                d(Index, 9) = n.Month >> 8
            Case Enum_NodeConditionType.一年中的年份
                d(Index, 8) = n.Year
            Case Enum_NodeConditionType.按键
                d(Index, 8) = n.Buttons And 255
                d(Index, 9) = n.Buttons >> 8
            Case Enum_NodeConditionType.参数设置
                d(Index, 5) = n.Parameter_Address And 255
                d(Index, 6) = n.Parameter_Address >> 8
                d(Index, 7) = n.VariableOperator_ID
                PutInt32(d, Index, 8, n.VariableValue1)
                PutInt32(d, Index, 12, n.VariableValue2)
        End Select
    End Sub

    Private Shared Sub PLC_Debug_Use_Flag_Mark(ByVal src As Integer)
        ' Sources outside the flag array are ignored rather than raising an error.
        If src >= 0 And src <= PLC_Debug_Use_Flag.Length - 1 Then PLC_Debug_Use_Flag(src) = True
    End Sub
#End Region

#Region "拖放与鼠标"
    ''' <summary>Clears the marks a drag left on the nodes.</summary>
    Public Shared Sub MoveCoverDragNode()
        ' The disposed check covers a target that was deleted during the drag.
        If DragNode IsNot Nothing AndAlso Not DragNode.IsDisposed Then DragNode.SetNodeColor(Enum_NodeColor.Blank)
        EnterOtherMove = False
    End Sub

    ''' <summary>Clears the highlight of the rung the drag passed over.</summary>
    Public Shared Sub MovePnlNoDeleteNode()
        If CurrentPNL IsNot Nothing AndAlso Not CurrentPNL.IsDisposed Then CurrentPNL.BackgroundImage = Nothing
    End Sub

    Private Sub Node_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown, LblTop.MouseDown, LblBottom.MouseDown, PicContact.MouseDown
        ' Fillers cannot be selected or edited.
        If NodeDisplayType = Enum_NodeDisplayType.Display_Line Then Exit Sub
        ' The previously selected node is cleared first, so only one node shows blue.
        CommonFun.SetCurrentNodeNothing()
        CurrentNode = Me
        SetNodeColor(Enum_NodeColor.Blue)
    End Sub

    Private Sub Node_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DoubleClick, LblTop.DoubleClick, LblBottom.DoubleClick, PicContact.DoubleClick
        If NodeDisplayType = Enum_NodeDisplayType.Display_Line Then Exit Sub
        ' The dialog edits this node's fields directly. The contact is repainted afterwards,
        ' because its polarity may have changed.
        Using frm As New Frm_PLC_Condition
            frm.EditNode = Me
            frm.ShowDialog()
        End Using
        PicContact.Invalidate()
    End Sub

    Private Sub Node_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles Me.DragEnter
        ' Both conditions and outputs are accepted. The previous target's red mark is cleared
        ' before this node takes it.
        If e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Or e.Data.GetDataPresent(GetType(PLC_OUT_Node)) Then
            e.Effect = DragDropEffects.Copy
            MoveCoverDragNode()
            DragNode = Me
            EnterOtherMove = True
            SetNodeColor(Enum_NodeColor.Red)
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub Node_DragLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DragLeave
        SetNodeColor(Enum_NodeColor.Blank)
    End Sub

    ''' <summary>
    ''' A condition dropped on the lower half of a contact goes in parallel below it, otherwise in
    ''' series after it; an output joins the outputs of this rung.
    ''' </summary>
    Private Sub Node_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Me.DragDrop
        SetNodeColor(Enum_NodeColor.Blank)
        DragNode = Nothing
        EnterOtherMove = False
        ' The drop ends the drag, so the drag marks and the shared drag state are cleared first.
        If PLC_Define.MarkLine IsNot Nothing Then PLC_Define.MarkLine.Visible = False
        Dim pnl As Panel = TryCast(Me.Parent, Panel)
        If pnl Is Nothing Then Exit Sub
        Dim info = PLC_Information.FindInfoClass(pnl)
        If e.Data.GetDataPresent(GetType(PLC_OUT_Node)) Then
            Dim o As PLC_OUT_Node = e.Data.GetData(GetType(PLC_OUT_Node))
            ' An output is appended after the rung's existing outputs, at index = count.
            info.InsertToOUTList(o, info.PLC_OUT_NodeList.Count)
            DrawRung(info, Me.RootNode)
            Exit Sub
        End If
        Dim nd As PLC_Condition_Node = e.Data.GetData(GetType(PLC_Condition_Node))
        If nd Is Nothing Or NodeDisplayType = Enum_NodeDisplayType.Display_Line Then Exit Sub
        Dim pt = Me.PointToClient(New Point(e.X, e.Y))
        ' Height is 79, so 79 * 2 \ 3 = 52, the top of the bottom label. A drop below y 52 goes in
        ' parallel; any higher drop goes in series.
        If pt.Y > Me.Height * 2 \ 3 Then
            InsertNode(nd, Enum_NodeType.OR_P)
        Else
            InsertNode(nd, Enum_NodeType.AND_S)
        End If
        DrawRung(info, Me.RootNode)
    End Sub
#End Region
End Class
