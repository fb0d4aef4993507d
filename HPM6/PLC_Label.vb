' Provides an editable ladder label that shows its text in a label and swaps to a text box while
' the user edits it. Only one label edits at a time. A click clears the shared node, panel and
' output selections, commits any other label through SetLabelShow and records itself in the shared
' Current_Label. Enter or losing focus copies the text back to the label. The context menu copies
' the text as 16-byte PLC records into the shared copy buffer, and inserts that buffer back into
' the ladder after this label.
Imports NorleNix
Public Class PLC_Label

    Dim _LblText As String
    Public Shared Current_Label As PLC_Label

    ''' <summary>
    ''' Reads from the text box and writes to both controls, so the copy routine sees text that is
    ''' still being edited.
    ''' </summary>
    Public Property LblText()
        Get
            Return TextBox1.Text
        End Get
        Set(ByVal value)
            Me.TextBox1.Text = value  'TextBox1和Label1其中的一个值发生变化，另外一个也发生变化
            Me.Label1.Text = value
        End Set
    End Property

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        '单击后，文本转换成文本编辑框，允许文本编辑

        '去掉选定的控件
        If PLC_Condition_Node.CurrentPNL IsNot Nothing Then
            PLC_Condition_Node.CurrentPNL.BackgroundImage = Nothing
            PLC_Condition_Node.CurrentPNL = Nothing
        End If
        If PLC_Condition_Node.CurrentNode IsNot Nothing Then
            PLC_Condition_Node.CurrentNode.SetNodeColor(Enum_NodeColor.Blank)
            PLC_Condition_Node.CurrentNode = Nothing
        End If
        If PLC_OUT_Node.CurrentOUT IsNot Nothing Then
            PLC_OUT_Node.CurrentOUT.SetNodeColor(Enum_NodeColor.Blank)
            PLC_OUT_Node.CurrentOUT = Nothing
        End If

        ' Commits the previously edited label before this one takes over, so its edit is not lost.
        If Current_Label IsNot Nothing Then
            Current_Label.SetLabelShow()
            Current_Label = Nothing
        End If
        Current_Label = Me
        Me.Label1.Visible = False
        Me.TextBox1.Text = Me.Label1.Text
        Me.TextBox1.Visible = True
        Me.TextBox1.Focus()
    End Sub
    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        If e.KeyCode = Keys.Enter Then '按下回车键
            SetLabelShow()
        End If
    End Sub
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.Visible = False
        Me.Label1.Text = TextBox1.Text
        Me.Label1.Visible = True
    End Sub

    Private Sub PLC_Label_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '解决PLC_Label生成时出现文本框的问题
        Me.Label1.Visible = True
        Me.TextBox1.Visible = False

        ' Only an empty label gets the default text for the current language; existing text is
        ' kept.
        If Me.Label1.Text = "" Then
            If Common.Language = Common._Language.简体中文 Then
                Me.Label1.Text = "标签"
                Me.TextBox1.Text = "标签"
            ElseIf Common.Language = Common._Language.繁体中文 Then
                Me.Label1.Text = "標籤"
                Me.TextBox1.Text = "標籤"
            Else
                Me.Label1.Text = "Label"
                Me.TextBox1.Text = "Label"
            End If

        End If

        If Common.Language = Common._Language.简体中文 Then
            Me.tsmCopy.Text = "复制"
            Me.tsmInsert.Text = "插入"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Me.tsmCopy.Text = "複製"
            Me.tsmInsert.Text = "插入"
        Else
            Me.tsmCopy.Text = "Copy"
            Me.tsmInsert.Text = "Insert"
        End If

    End Sub

    Public Sub SetLabelShow()
        TextBox1.Visible = False
        Me.Label1.Text = TextBox1.Text

        Me.Label1.Visible = True
    End Sub

    Private Sub Pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic1.Click
        If MsgBox(Common_HPM6.Info(ParaSet_HPM6.info_Text.确定删除吗), MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, Common_HPM6.Info(ParaSet_HPM6.info_Text.警告)) = MsgBoxResult.Ok Then
            ' The control removes itself from its parent before it is disposed, so the parent no
            ' longer lays it out.
            Me.Parent.Controls.Remove(Me)
            Me.Dispose()
        End If
    End Sub

    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        '将一个的数据储存到 PLC_PageBuff
        Dim PLC_PageBuff(599, 15) As Byte
        Dim i As Integer = -1
        Dim PLC_Label_Len As Short = Len(LblText) '获取标签文本的长度
        ' An empty label still yields one record, filled with six spaces (high byte 0, low byte
        ' 32).
        If PLC_Label_Len = 0 Then
            Dim LabelLength As Integer = 1   '标签代码占用的PLC指令个数为 ?  一般是占用一个PLC指令的长度
            i = i + 1
            PLC_PageBuff(i, 0) = ((i + 1) And &HFF)
            PLC_PageBuff(i, 1) = ((i + 1) >> 8)
            PLC_PageBuff(i, 2) = 0
            PLC_PageBuff(i, 3) = LabelLength
            For K As Integer = 0 To 5
                PLC_PageBuff(i, (4 + K * 2)) = 0
                PLC_PageBuff(i, (4 + K * 2 + 1)) = 32
            Next
        Else
            ' The record count is the text length divided by six, rounded up. For 14 characters,
            ' 14 \ 6 = 2, plus one, gives 3 records. For 12 characters, 12 \ 6 = 2, minus 1 for
            ' the exact fit, plus one, gives 2 records.
            Dim PLC_LabelPage As UShort = PLC_Label_Len \ 6  '除掉空格后占用的指令个数

            If (PLC_Label_Len Mod 6 = 0) Then '正好输完，需要减1
                PLC_LabelPage = PLC_LabelPage - 1
            End If

            Dim NowPLCLabel As String = LblText
            Dim LabelLength As Integer = PLC_LabelPage + 1   '标签代码占用的PLC指令个数为 ?  一般是占用一个PLC指令的长度

            '记录标签代码
            For cp As Integer = 0 To PLC_LabelPage '假设 标签有14个字符长  14\6= 2    ' 用3个PLC指令来储存， 记录的序号是 一个指令中有6个
                i = i + 1
                '序号
                PLC_PageBuff(i, 0) = ((i + 1) And &HFF)
                PLC_PageBuff(i, 1) = ((i + 1) >> 8)

                '条件控件画到阶梯后不关联
                PLC_PageBuff(i, 2) = 0  '特殊情况

                '标签长度
                PLC_PageBuff(i, 3) = LabelLength    '标签代码占用的PLC指令个数为 ?  一般是占用一个PLC指令的长度
                ' Only the last record can be short; its unused character slots are padded with
                ' spaces.
                If PLC_Label_Len < 6 Then
                    For j As Integer = 0 To PLC_Label_Len Mod 6 - 1
                        PLC_PageBuff(i, (4 + j * 2)) = (AscW(Mid(NowPLCLabel, j + 1, 1))) >> 8
                        PLC_PageBuff(i, (4 + j * 2 + 1)) = (AscW(Mid(NowPLCLabel, j + 1, 1))) And &HFF
                    Next

                    For j As Integer = PLC_Label_Len Mod 6 To 5
                        PLC_PageBuff(i, (4 + j * 2)) = 0
                        PLC_PageBuff(i, (4 + j * 2 + 1)) = 32
                    Next

                Else

                    For j As Integer = 0 To 5  '一次记录6个文本
                        PLC_PageBuff(i, (4 + j * 2)) = (AscW(Mid(NowPLCLabel, j + 1, 1))) >> 8
                        PLC_PageBuff(i, (4 + j * 2 + 1)) = (AscW(Mid(NowPLCLabel, j + 1, 1))) And &HFF
                    Next

                    ' After each full record the first six characters are dropped. For 14
                    ' characters, record 1 takes characters 1-6 and leaves 8, record 2 takes 7-12
                    ' and leaves 2, and record 3 writes those 2 plus four spaces. When exactly 6
                    ' remain nothing is dropped, because that is the last record.
                    If PLC_Label_Len > 6 Then '第一个PLC指令是特殊的序号指令， 后面的序号都加1
                        PLC_Label_Len = PLC_Label_Len - 6
                        NowPLCLabel = Microsoft.VisualBasic.Right(NowPLCLabel, PLC_Label_Len)
                    End If

                End If
            Next

        End If

        '将数据记录到缓冲区
        ReDim PLC_Page_CopyPLC_Data(i, 15)
        ' Only rows 0 to i are copied, so the buffer holds exactly the records written.
        For I1 As Integer = 0 To i
            For J1 As Integer = 0 To 15
                PLC_Page_CopyPLC_Data(I1, J1) = PLC_PageBuff(I1, J1)
            Next
        Next
    End Sub
    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        '鼠标右键
        If PLC_Page_CopyPLC_Data Is Nothing Then
            Me.tsmInsert.Enabled = False
        Else
            ' Insert is offered only when the copy buffer holds at least one record.
            If PLC_Page_CopyPLC_Data.GetLength(0) = 0 Then
                Me.tsmInsert.Enabled = False
            Else
                Me.tsmInsert.Enabled = True
            End If
        End If
    End Sub

    Private Sub tsmInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmInsert.Click
        If PLC_Page_CopyPLC_Data Is Nothing Then Exit Sub
        If PLC_Page_CopyPLC_Data.GetLength(0) = 0 Then Exit Sub
        ' Pastes the buffered records as a new ladder element directly after this label in
        ' Frm_PLC.FLPMain.
        DrawLadder(PLC_Page_CopyPLC_Data, PLC_Page_CopyPLC_Data.GetLength(0), Frm_PLC.FLPMain.Controls.GetChildIndex(Me) + 1)
    End Sub

End Class
