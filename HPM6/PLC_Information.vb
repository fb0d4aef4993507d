' Keeps the state of one ladder drawn on a panel: the panel, its output nodes in top-to-bottom
' order, and the condition lines. Once the condition nodes are placed, CreateOUTLadder uses
' FirstLeafNode to learn how wide the condition grid is. It then puts every output node in one
' column to the right of that grid and joins them with a black vertical line. FindInfoClass reads
' an instance back from a panel's Tag.
Imports System.Windows.Forms
Public Class PLC_Information
    Public Shared PLC_InfoList As New List(Of PLC_Information)
    Public ParentPNL As System.Windows.Forms.Panel '最外层容器
    Public PLC_OUT_NodeList As New List(Of PLC_OUT_Node)  'PLC输出模块  单个列表
    Public HorizontalLineList As New List(Of PLC_Condition_Node)  '阶梯条件组件中的水平线
    Public VerticalLineList As New List(Of Label)  '阶梯条件组件中的垂直线
    '--------------
    Public OldLineH As New List(Of PLC_Condition_Node)
    Public OldLineV As New List(Of Label)
    Public PUHD As PLC_User_Head   '阶梯用户文件头信息（这个类只有Frm_PLC_Setting 用到，其他用不到，用完就销毁
    ''' <summary>
    ''' Kept as a field so each CreateOUTLadder call moves and resizes the same line.
    ''' </summary>
    Private OUTVerticalLine As New Label '输出垂直线  用来将所有的PLC输出模块从上到下联到一起）
    Private _FirstLeafNode As PLC_Condition_Node

    Public ReadOnly Property FirstLeafNode() As PLC_Condition_Node
        '获取最左边的最下面的节点（类型为Leaf 的节点）
        '一般在加OUT模块时用
        Get
            ' Uses the first condition node shown as Normal or Last, then follows its root down
            ' the FirstNode chain until it reaches a Leaf; returns Nothing if no such node is on
            ' the panel.
            For Each item In ParentPNL.Controls
                If item.GetType Is GetType(PLC_Condition_Node) Then
                    Dim itemCON As PLC_Condition_Node = item
                    If itemCON.NodeDisplayType = Enum_NodeDisplayType.Display_Normal Or itemCON.NodeDisplayType = Enum_NodeDisplayType.Display_Last Then
                        Dim nd As PLC_Condition_Node = itemCON.RootNode
                        Do While 1
                            If nd.NodeType = Enum_NodeType.Leaf Then
                                Return nd
                            Else
                                nd = nd.FirstNode
                            End If
                        Loop
                    End If
                End If
            Next
            Return Nothing
        End Get
    End Property

    Public Sub InsertToInfoList(Optional ByVal Loc As Byte = 0)

    End Sub
    Public Sub DeleteFromInfoList()
        If PLC_InfoList.Contains(Me) Then PLC_InfoList.Remove(Me)
    End Sub

    '输出列表
    Public Sub InsertToOUTList(ByVal value As PLC_OUT_Node, ByVal Loc As Byte)
        ' Loc must lie between 0 and the list count; the list order is the top-to-bottom order
        ' that CreateOUTLadder uses.
        Me.PLC_OUT_NodeList.Insert(Loc, value)
    End Sub
    Public Sub DeleteFromOUTList(ByVal value As PLC_OUT_Node)
        If Me.PLC_OUT_NodeList.Contains(value) Then
            Me.PLC_OUT_NodeList.Remove(value)
        End If
    End Sub

    Public Sub CreateOUTLadder()
        '在画完阶梯条件控件后，再调用创建绘制OUT模块的方法
        '输出控件：模块ID、输出描述  
        If PLC_OUT_NodeList.Count > 0 Then
            Try
                ParentPNL.SuspendLayout()
                ' If FirstLeafNode finds nothing, this line throws and the Catch shows the error.
                Dim FirstTop As PLC_Condition_Node = Me.FirstLeafNode.RootNode '第一个最上层的节点
                ' Each condition cell takes 97 plus 4 pixels, so XMaxNums = 3 gives X = 125 + 2 *
                ' 101 + 128 = 455.
                Dim f As New Point(125 + (FirstTop.XMaxNums - 1) * (4 + 97) + 128, 0)
                If Not ParentPNL.Controls.Contains(PLC_OUT_NodeList(0)) Then
                    '第一个OUT组件位置比较特殊
                    ParentPNL.Controls.Add(PLC_OUT_NodeList(0))
                End If
                PLC_OUT_NodeList(0).Location = f

                For li As Integer = 1 To PLC_OUT_NodeList.Count - 1 Step 1
                    If Not ParentPNL.Controls.Contains(PLC_OUT_NodeList(li)) Then
                        '将新的输出控件添加到面板上
                        ParentPNL.Controls.Add(PLC_OUT_NodeList(li))
                    End If
                    ' Outputs are 79 pixels apart (39 plus a 40 gap), so li = 3 sits at Y = 237.
                    PLC_OUT_NodeList(li).Location = New Point(f.X, li * (39 + 40))
                Next

                If Not ParentPNL.Controls.Contains(OUTVerticalLine) Then
                    ParentPNL.Controls.Add(OUTVerticalLine)
                End If
                OUTVerticalLine.BackColor = Color.Black
                OUTVerticalLine.Width = 3
                OUTVerticalLine.Location = New Point(f.X, f.Y + 39.5 - 2)
                ' The line spans from the first output row to the last: three outputs give a
                ' height of 2 * 79 = 158.
                OUTVerticalLine.Height = (PLC_OUT_NodeList.Count - 1) * (39 + 40)
                OUTVerticalLine.BringToFront()
            Catch ex As Exception
                MsgBox(ex.ToString)
            Finally
                ParentPNL.ResumeLayout()
                ParentPNL.Refresh()
            End Try
        End If
    End Sub
    Public Shared Function FindInfoClass(ByVal PNL As System.Windows.Forms.Panel) As PLC_Information
        '查找PNL 中tag值，返回对应的info类
        If PNL.Tag Is Nothing Then
            Return Nothing
        Else
            ' CType throws if the Tag holds another type.
            Return CType(PNL.Tag, PLC_Information)
        End If
    End Function

End Class
