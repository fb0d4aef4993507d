' Header control for one ladder rung panel (its Parent), offering delete, save-to-file, copy and
' insert actions for that rung. Save and copy share one serialization:
' PLC_Condition_Node.LaddertoI writes the rung's condition tree into a 1600-by-16 byte table
' starting from index -1, then OUTNodetoArr appends one 16-byte row per output node plus a closing
' row, both advancing the same index by reference. Save writes the filled rows to a .plca text
' file, while copy keeps them in the shared PLC_Page_CopyPLC_Data buffer that the context menu's
' Insert later hands to DrawLadder. The rung's data is found through
' PLC_Information.FindInfoClass(Me.Parent), so each action needs the control to still sit inside
' its rung panel.
Imports NorleNix.Common

Public Class PLC_User_Head
    ''' <summary>
    ''' Evaluates to 21 * 5 + 20 = 125.
    ''' </summary>
    Public Const Len = 21 * 5 + 20

    Public InfoClass As PLC_Information

    ''' <summary>
    ''' Clicks on the header itself and on LineA both land here, and the owning rung panel is passed
    ''' to SetGridBackground.
    ''' </summary>
    Private Sub PLC_User_Head_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click, LineA.Click
        Call SetGridBackground(Me.Parent)
    End Sub

    Private Sub PLC_User_Head_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Menu captions follow the global Language setting; any value other than the two Chinese
        ' variants falls back to English.
        If Language = _Language.简体中文 Then
            tsmCopy.Text = "复制"
            tsmInsert.Text = "插入"
        ElseIf Language = _Language.繁体中文 Then
            tsmCopy.Text = "複製"
            tsmInsert.Text = "插入"
        Else
            tsmCopy.Text = "Copy"
            tsmInsert.Text = "Insert"
        End If

    End Sub

    Private Sub Pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic1.Click
        ' Nothing is changed unless the user confirms with OK.
        If (MsgBox(Info(ParaSet_HPM6.info_Text.确定删除吗), MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, Info(ParaSet_HPM6.info_Text.警告)) = MsgBoxResult.Ok) Then
            tempi = 0
            Call SetCurrentNodeNothing()
            ' Removing the rung panel from its container does not clear Me.Parent, so the
            ' FindInfoClass lookup on the next line still reaches this rung's data; it must run
            ' before Me.Parent is set to Nothing.
            Me.Parent.Parent.Controls.Remove(Me.Parent)
            Call PLC_Information.FindInfoClass(Me.Parent).DeleteFromInfoList()
            Me.Parent.Dispose()
            Me.Parent = Nothing
        End If
    End Sub

    Private Sub Pic2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic2.Click
        Dim saveFile As New System.Windows.Forms.SaveFileDialog()
        Dim num As Integer, k As Integer, index As Integer
        num = 0
        k = 0
        index = 0
        With saveFile
            .FileName = ""
            .Filter = "PLCA(*.plca)|*.plca"
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                Try
                    ' A name shorter than five characters is rejected; ".plca" alone is already
                    ' five.
                    If Strings.Len(.FileName) < 5 Then Exit Sub
                    Dim PLC_SaveData(1600 - 1, 16 - 1) As Byte
                    Dim InfoClass As PLC_Information
                    Dim tempIndex As Integer
                    InfoClass = PLC_Information.FindInfoClass(Me.Parent)
                    ' Starts at -1 because both serializers increment before writing, so the first
                    ' row lands at index 0 and tempIndex ends on the last filled row.
                    tempIndex = -1
                    Call PLC_Condition_Node.LaddertoI(InfoClass.FirstLeafNode.RootNode, PLC_SaveData, tempIndex)
                    ' Output rows and the closing row continue directly after the last condition
                    ' row written by LaddertoI.
                    Call OUTNodetoArr(PLC_SaveData, tempIndex)
                    index = FreeFile()
                    FileOpen(index, .FileName, OpenMode.Output)

                    ' Each row becomes 16 text lines, one decimal byte per line (Print adds no
                    ' line break, the appended vbCrLf does); for example, tempIndex 4 gives 5 rows
                    ' and 80 lines.
                    For num = 0 To tempIndex
                        For k = 0 To 15
                            Print(index, PLC_SaveData(num, k) & vbCrLf)
                        Next
                    Next
                    MsgBox(Info(ParaSet_HPM6.info_Text.文件保存成功), MsgBoxStyle.Exclamation, Info(ParaSet_HPM6.info_Text.保存))
                Catch ex As Exception
                    MsgBox(Info(ParaSet_HPM6.info_Text.错误))
                Finally
                    FileClose(index)
                End Try
            End If
        End With
    End Sub

    ''' <summary>
    ''' Appends one row per entry of the rung's PLC_OUT_NodeList, then a closing row, advancing
    ''' Index by reference so the caller learns the last filled row. Byte 4 holds the output
    ''' category (0 flag, 1 counter, 2 timer, 3 function, 4 alarm shutdown, 5 parameter write, 6
    ''' ClearOut, 7 ClearCounter), and byte 7 separates the variants inside the flag and counter
    ''' categories.
    ''' </summary>
    Public Sub OUTNodetoArr(ByRef PLC_Save_Data(,) As Byte, ByRef Index As Short)
        Dim OUTList = PLC_Information.FindInfoClass(Me.Parent).PLC_OUT_NodeList
        Dim tempPLC_OUT_Node As PLC_OUT_Node
        Dim i As Integer
        For Each tempPLC_OUT_Node In OUTList
            Index += 1
            ' Bytes 0 and 1 hold the 1-based row number, low byte first; Index 299 gives row 300,
            ' stored as 44 and 1.
            PLC_Save_Data(Index, 0) = (Index + 1) And 255
            PLC_Save_Data(Index, 1) = (Index + 1) >> 8
            ' Byte 2 is 1 on every row written here; byte 3 is 8 for output rows and 9 for the
            ' closing row.
            PLC_Save_Data(Index, 2) = CByte(1)

            PLC_Save_Data(Index, 3) = CByte(8)

            ' Node types that match no case keep whatever bytes 4 to 15 already held.
            Select Case tempPLC_OUT_Node.OUTType
                Case Enum_OutType.Output

                    PLC_Save_Data(Index, 4) = CByte(0)

                    ' 16-bit values are split low byte then high byte; FlagValue 291 is stored as
                    ' 35 and 1.
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.FlagValue And 255)
                    PLC_Save_Data(Index, 6) = CUShort(tempPLC_OUT_Node.FlagValue >> 8)
                    PLC_Save_Data(Index, 7) = CByte(0)

                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = CByte(0)
                    Next
                Case Enum_OutType.Memory

                    PLC_Save_Data(Index, 4) = CByte(0)
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.FlagValue And 255)
                    PLC_Save_Data(Index, 6) = CUShort(tempPLC_OUT_Node.FlagValue >> 8)
                    PLC_Save_Data(Index, 7) = CByte(1)
                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = 0
                    Next
                Case Enum_OutType.Alarm
                    PLC_Save_Data(Index, 4) = CByte(0)
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.FlagValue And 255)
                    PLC_Save_Data(Index, 6) = CUShort(tempPLC_OUT_Node.FlagValue >> 8)
                    PLC_Save_Data(Index, 7) = CByte(2)
                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = 0
                    Next
                Case Enum_OutType.Warning
                    PLC_Save_Data(Index, 4) = CByte(0)
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.FlagValue And 255)
                    PLC_Save_Data(Index, 6) = CUShort(tempPLC_OUT_Node.FlagValue >> 8)
                    PLC_Save_Data(Index, 7) = CByte(3)
                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = 0
                    Next

                Case Enum_OutType.RuningCounter

                    PLC_Save_Data(Index, 4) = CByte(1)
                    ' Counter, timer and function values take only byte 5, so CByte raises an
                    ' overflow for values above 255.
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.CounterValue)
                    PLC_Save_Data(Index, 6) = CByte(0)
                    PLC_Save_Data(Index, 7) = CByte(0)
                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = CByte(0)
                    Next
                Case Enum_OutType.PowerOnCounter

                    PLC_Save_Data(Index, 4) = CByte(1)
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.CounterValue)
                    PLC_Save_Data(Index, 6) = CByte(0)
                    PLC_Save_Data(Index, 7) = CByte(1)
                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = CByte(0)
                    Next
                Case Enum_OutType.OnOffCounter

                    PLC_Save_Data(Index, 4) = CByte(1)
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.CounterValue)
                    PLC_Save_Data(Index, 6) = CByte(0)
                    PLC_Save_Data(Index, 7) = CByte(2)
                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = CByte(0)
                    Next
                Case Enum_OutType.Timer

                    PLC_Save_Data(Index, 4) = CByte(2)
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.TimerValue)
                    PLC_Save_Data(Index, 6) = CByte(0)
                    PLC_Save_Data(Index, 7) = CByte(0)
                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = CByte(0)
                    Next
                Case Enum_OutType.Function

                    PLC_Save_Data(Index, 4) = CByte(3)
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.FunValue)
                    PLC_Save_Data(Index, 6) = CByte(0)
                    PLC_Save_Data(Index, 7) = CByte(0)
                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = CByte(0)
                    Next
                Case Enum_OutType.Alarm_Shutdown

                    PLC_Save_Data(Index, 4) = CByte(4)
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.AlarmValue And 255)
                    PLC_Save_Data(Index, 6) = CUShort(tempPLC_OUT_Node.AlarmValue >> 8)
                    PLC_Save_Data(Index, 7) = CByte(0)
                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = CByte(0)
                    Next
                Case Enum_OutType.ParaWrite

                    ' Parameter writes are the only rows using two 16-bit fields: the address in
                    ' bytes 5 and 6 and the value in bytes 8 and 9.
                    PLC_Save_Data(Index, 4) = 5
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.ParaAddress And 255)
                    PLC_Save_Data(Index, 6) = CUShort(tempPLC_OUT_Node.ParaAddress >> 8)
                    PLC_Save_Data(Index, 7) = CByte(0)
                    PLC_Save_Data(Index, 8) = CByte(tempPLC_OUT_Node.ParaValue And 255)
                    PLC_Save_Data(Index, 9) = CUShort(tempPLC_OUT_Node.ParaValue >> 8)

                    For i = 10 To 15
                        PLC_Save_Data(Index, i) = CByte(0)
                    Next
                Case Enum_OutType.ClearOut
                    PLC_Save_Data(Index, 4) = 6
                    ' ClearOut stores its operand from TimerValue.
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.TimerValue)
                    PLC_Save_Data(Index, 6) = CByte(0)
                    PLC_Save_Data(Index, 7) = CByte(0)

                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = CByte(0)
                    Next
                Case Enum_OutType.ClearCounter
                    PLC_Save_Data(Index, 4) = 7
                    PLC_Save_Data(Index, 5) = CByte(tempPLC_OUT_Node.CounterValue)
                    PLC_Save_Data(Index, 6) = 0
                    PLC_Save_Data(Index, 7) = 0

                    For i = 8 To 15
                        PLC_Save_Data(Index, i) = CByte(0)
                    Next
            End Select
        Next
        ' The closing row (type 9) is written even when the output list is empty, so every
        ' serialized rung ends with it.
        Index += 1
        PLC_Save_Data(Index, 0) = (Index + 1) And 255
        PLC_Save_Data(Index, 1) = (Index + 1) >> 8
        PLC_Save_Data(Index, 2) = CByte(1)
        PLC_Save_Data(Index, 3) = CByte(9)

        For i = 4 To 15
            PLC_Save_Data(Index, i) = CByte(0)
        Next

    End Sub

    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        Dim PLC_SaveData(1600 - 1, 16 - 1) As Byte
        Dim InfoClass As PLC_Information
        Dim tempIndex As Integer
        InfoClass = PLC_Information.FindInfoClass(Me.Parent)
        tempIndex = -1
        Call PLC_Condition_Node.LaddertoI(InfoClass.FirstLeafNode.RootNode, PLC_SaveData, tempIndex)
        Call OUTNodetoArr(PLC_SaveData, tempIndex)
        ' The shared buffer is resized to exactly the filled rows, replacing any earlier copy.
        ReDim PLC_Page_CopyPLC_Data(0 To tempIndex, 0 To 15)

        Dim num As Integer, k As Integer

        For num = 0 To tempIndex
            For k = 0 To 15
                ' Rows are copied into the shared buffer so the local table can be discarded when
                ' the handler returns.
                PLC_Page_CopyPLC_Data(num, k) = PLC_SaveData(num, k)
            Next
        Next


    End Sub

    ''' <summary>
    ''' Insert is enabled only when an earlier copy has left at least one row in the shared buffer.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        If PLC_Page_CopyPLC_Data Is Nothing Then
            tsmInsert.Enabled = False
        ElseIf PLC_Page_CopyPLC_Data.GetLength(0) = 0 Then
            tsmInsert.Enabled = False
        Else
            tsmInsert.Enabled = True
        End If
    End Sub

    Private Sub tsmInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmInsert.Click
        ' Repeats the menu's check, since the buffer can also be empty or Nothing when this
        ' handler runs.
        If PLC_Page_CopyPLC_Data Is Nothing Then Exit Sub
        If PLC_Page_CopyPLC_Data.GetLength(0) = 0 Then Exit Sub
        ' Passes the buffer, its row count, and the child index one past this rung's panel in
        ' Frm_PLC.FLPMain as the target position.
        Call DrawLadder(PLC_Page_CopyPLC_Data, PLC_Page_CopyPLC_Data.GetLength(0), Frm_PLC.FLPMain.Controls.GetChildIndex(Me.Parent) + 1)
    End Sub
End Class
