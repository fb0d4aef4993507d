' Provides the head block of one ladder-diagram rung panel, with a delete button and an export
' button. Delete removes the parent panel from its container and drops its PLC_Information record.
' Export finds that same record from the parent panel and writes a .plc text file. First LaddertoI
' encodes the condition tree as 16-byte rows. Next one row is added for each entry in
' PLC_OUT_NodeList, then a closing row, and every byte is printed as a decimal line.
#Region "梯形图"

Partial Public Class PLC_User_Head
    Inherits System.Windows.Forms.UserControl
    Public Const Len As Integer = 90
    '''''''''''''用户自定义变量·时序线系列''''''''''''''
    Public InfoClass As PLC_Information

    ''' <summary>
    ''' A click on the head or on LineA is passed to the shared grid-background handler for the
    ''' containing panel.
    ''' </summary>
    Private Sub PLC_User_Head_Click(sender As Object, e As System.EventArgs) Handles Me.Click, LineA.Click
        CommonFun.SetGridBackground(CType(Me.Parent, Panel))
    End Sub

    Private Sub PLC_User_Head_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Pic1_Click(sender As Object, e As System.EventArgs) Handles Pic1.Click
        If MsgBox(Info(ParaSet_HPM6_PPU.info_Text.确定删除吗), MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, Info(ParaSet_HPM6_PPU.info_Text.警告)) = MsgBoxResult.Ok Then

            ' Resets the shared tempi counter and the current node before removal, so no selection
            ' still points at the panel being deleted.
            CommonFun.tempi = 0
            CommonFun.SetCurrentNodeNothing()
            ' Detaching the panel from its own container does not change Me.Parent, so the
            ' FindInfoClass lookup on the next line still finds the record for this rung.
            Me.Parent.Parent.Controls.Remove(Me.Parent)
            PLC_Information.FindInfoClass(CType(Me.Parent, Panel)).DeleteFromInfoList()
        End If

    End Sub

    Private Sub Pic2_Click(sender As Object, e As System.EventArgs) Handles Pic2.Click
        Dim SourceF As New SaveFileDialog
        Dim j As Integer, i As Integer, k As Integer = 0
        Dim fn As Integer = 0

        With SourceF
            .FileName = ""
            .Filter = "PLC(*.plc)|*.plc"
        End With

        If SourceF.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' Names shorter than five characters, or names that do not end in ".plc" in any
                ' letter case, end the export without writing a file.
                If Strings.Len(SourceF.FileName) < 5 Then Exit Sub

                If LCase(Mid(SourceF.FileName, Strings.Len(SourceF.FileName) - 3, 4)) <> ".plc" Then Exit Sub

                ' Rows 0–689, each 16 bytes long, start as zero bytes. Writing past row 689 raises
                ' an exception, and the Catch turns it into the error message.
                Dim plcbuffer(689, 15) As Byte

                Dim temp As Integer = -1, cmax As Integer
                Dim MgrInfoClass As PLC_Information

                Dim OutConditionList As List(Of PLC_OUT_Node), tmpOUTNode As PLC_OUT_Node

                MgrInfoClass = PLC_Information.FindInfoClass(CType(Me.Parent, Panel))

                temp = -1
                ' The output rows are appended after temp, so this code relies on LaddertoI
                ' leaving temp at the last condition row it filled.
                PLC_Condition_Node.LaddertoI(MgrInfoClass.FirstLeafNode.RootNode, plcbuffer, temp)


                ''''输出部分'''''
                OutConditionList = PLC_Information.FindInfoClass(CType(Me.Parent, Panel)).PLC_OUT_NodeList
                For Each tmpOUTNode In OutConditionList
                    temp += 1
                    ' Bytes 0–1 hold the 1-based row number, low byte first. temp=299 gives 300,
                    ' so byte 0 is 44 and byte 1 is 1. Byte 3 is 8 for an output row and 9 for the
                    ' closing row.
                    plcbuffer(temp, 0) = CType(CType(temp + 1, Integer) And 255, Byte)
                    plcbuffer(temp, 1) = CType((temp + 1) >> 8, Byte)
                    plcbuffer(temp, 2) = 1
                    plcbuffer(temp, 3) = 8
                    ' Byte 4 selects the output kind: flag 0, counter 1, system timer 2, function
                    ' 3, alarm 4, parameter 5, timer×10 6, system counter 7. For flags and
                    ' counters, byte 7 selects the variant: plain 0, inverted 1, self-latch 2,
                    ' inverted self-latch 3. An operand above 255 makes the Byte conversion throw,
                    ' which ends in the error message.
                    Select Case tmpOUTNode.OUTType
                        Case Enum_OutType.标志
                            plcbuffer(temp, 4) = 0
                            plcbuffer(temp, 5) = CType(tmpOUTNode.FlagValue, Byte)
                            plcbuffer(temp, 6) = 0
                            plcbuffer(temp, 7) = 0
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next
                        Case Enum_OutType.标志取反
                            plcbuffer(temp, 4) = 0
                            plcbuffer(temp, 5) = CType(tmpOUTNode.FlagValue, Byte)
                            plcbuffer(temp, 6) = 0
                            plcbuffer(temp, 7) = 1
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next

                        Case Enum_OutType.标志自锁
                            plcbuffer(temp, 4) = 0
                            plcbuffer(temp, 5) = CType(tmpOUTNode.FlagValue, Byte)
                            plcbuffer(temp, 6) = 0
                            plcbuffer(temp, 7) = 2
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next
                        Case Enum_OutType.标志自锁取反
                            plcbuffer(temp, 4) = 0
                            plcbuffer(temp, 5) = CType(tmpOUTNode.FlagValue, Byte)
                            plcbuffer(temp, 6) = 0
                            plcbuffer(temp, 7) = 3
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next
                        Case Enum_OutType.计数器
                            plcbuffer(temp, 4) = 1
                            plcbuffer(temp, 5) = CType(tmpOUTNode.CounterValue, Byte)
                            plcbuffer(temp, 6) = 0
                            plcbuffer(temp, 7) = 0
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next
                        Case Enum_OutType.计数器取反
                            plcbuffer(temp, 4) = 1
                            plcbuffer(temp, 5) = CType(tmpOUTNode.CounterValue, Byte)
                            plcbuffer(temp, 6) = 0
                            plcbuffer(temp, 7) = 1
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next
                        Case Enum_OutType.计数器自锁
                            plcbuffer(temp, 4) = 1
                            plcbuffer(temp, 5) = CType(tmpOUTNode.CounterValue, Byte)
                            plcbuffer(temp, 6) = 0
                            plcbuffer(temp, 7) = 2
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next
                        Case Enum_OutType.系统定时器
                            plcbuffer(temp, 4) = 2
                            plcbuffer(temp, 5) = CType(tmpOUTNode.TimerValue, Byte)
                            plcbuffer(temp, 6) = 0
                            plcbuffer(temp, 7) = 0
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next
                        Case Enum_OutType.功能调用
                            plcbuffer(temp, 4) = 3
                            plcbuffer(temp, 5) = CType(tmpOUTNode.FunValue, Byte)
                            plcbuffer(temp, 6) = 0
                            plcbuffer(temp, 7) = 0
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next
                        Case Enum_OutType.产生报警
                            plcbuffer(temp, 4) = 4
                            ' The alarm number is 16 bits wide, stored low byte in byte 5 and high
                            ' byte in byte 6.
                            plcbuffer(temp, 5) = CType(CType(tmpOUTNode.AlarmValue, Integer) And 255, Byte)
                            plcbuffer(temp, 6) = CType(CType(CType(tmpOUTNode.AlarmValue, Integer), Integer) >> 8, Byte)
                            plcbuffer(temp, 7) = 0
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next
                        Case Enum_OutType.调节参数
                            plcbuffer(temp, 4) = 5
                            ' The parameter address goes in bytes 5–6 and its value in bytes 8–9,
                            ' both low byte first.
                            plcbuffer(temp, 5) = CType(CType(tmpOUTNode.ParaAddress, Integer) And 255, Byte)
                            plcbuffer(temp, 6) = CType(CType(tmpOUTNode.ParaAddress, Integer) >> 8, Byte)
                            plcbuffer(temp, 7) = 0
                            plcbuffer(temp, 8) = CType(CType(tmpOUTNode.ParaValue, Integer) And 255, Byte)
                            plcbuffer(temp, 9) = CType(CType(tmpOUTNode.ParaValue, Integer) >> 8, Byte)
                            For i = 10 To 15
                                plcbuffer(temp, i) = 0
                            Next
                        Case Enum_OutType.系统定时器乘10
                            plcbuffer(temp, 4) = 6
                            plcbuffer(temp, 5) = CType(tmpOUTNode.TimerValue, Byte)
                            plcbuffer(temp, 6) = 0
                            plcbuffer(temp, 7) = 0
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next
                        Case Enum_OutType.系统计数器
                            plcbuffer(temp, 4) = 7
                            plcbuffer(temp, 5) = CType(tmpOUTNode.CounterValue, Byte)
                            plcbuffer(temp, 6) = 0
                            plcbuffer(temp, 7) = 0
                            For i = 8 To 15
                                plcbuffer(temp, i) = 0
                            Next
                    End Select

                Next

                ' The closing row has header bytes only, type 9, so the rows written in total are
                ' cmax+1.
                temp += 1
                plcbuffer(temp, 0) = CType(CType(temp + 1, Integer) And 255, Byte)
                plcbuffer(temp, 1) = CType((temp + 1) >> 8, Byte)
                plcbuffer(temp, 2) = 1
                plcbuffer(temp, 3) = 9
                For i = 4 To 15
                    plcbuffer(temp, i) = 0
                Next
                cmax = temp

                fn = FreeFile()
                FileOpen(fn, SourceF.FileName, OpenMode.Output)

                ' Writes rows 0–cmax one byte at a time, each as decimal text on its own line, so
                ' each row takes 16 lines. Three rows give 48 lines.
                For j = 0 To cmax
                    For k = 0 To 15
                        Print(fn, CStr(plcbuffer(j, k)) & vbCrLf)
                    Next k
                Next j


                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.文件保存成功), MsgBoxStyle.Exclamation, Info(ParaSet_HPM6_PPU.info_Text.保存))
            Catch ex As Exception
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.错误))
            Finally
                FileClose(fn)
            End Try

        End If
    End Sub
End Class
#End Region
