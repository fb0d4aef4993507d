' Turns the ladder page laid out in FLPMain into fixed 16-byte rows for the PLC, and wires the
' form buttons that run that build, dump its bytes, open helper dialogs, or raise write and read
' request flags. WriteValue walks FLPMain.Controls in display order. Each rung panel becomes its
' condition rows via PLC_Condition_Node.LaddertoI, then one row per output node and a closing row;
' each label becomes one or more text rows; each PLC_Variable becomes one operation row. Rows go
' into the shared PLC_Logic_Data buffer, and a trimmed copy is stored in PLC_Page_LogicData_List
' for the current page. PLC_Count records how many rows are valid, and both dump handlers call
' WriteValue before reading either value.
Imports NorleNix.Common

Partial Public Class Frm_PLC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the rung panels, labels and variable controls; WriteValue emits rows in the order of
    ''' this panel's Controls collection, so reordering the controls reorders the rows.
    ''' </summary>
    Friend WithEvents FLPMain As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents PLC_Variable As ToolStripButton
    Friend WithEvents ListBox1 As ListBox
    ''' <summary>
    ''' The Tag of each of its tab pages is copied into PLC_Page_TabName_List at the end of every
    ''' WriteValue.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl

    ''' <summary>
    ''' Every row starts with the same header: bytes 0-1 hold the 1-based row number, low byte
    ''' first. Byte 2 holds the row kind (1 for rung output or end, 0 for label text, 2 for variable
    ''' operation), and byte 3 holds a sub-marker. Bytes 4-15 carry the payload. The buffer has 1600
    ''' rows, so writing past index 1599 raises an IndexOutOfRangeException.
    ''' </summary>
    Private Sub WriteValue()

        Dim i As Integer
        Dim j As Integer
        ' Index of the last row written; -1 means none yet, so the first increment lands on row 0.
        Dim loc As Short = -1
        Dim state As Short = 0
        Dim tmp As System.Windows.Forms.Control
        Dim pan As System.Windows.Forms.Panel
        Dim info As PLC_Information
        Dim lbl As PLC_Label
        Dim pv As PLC_Variable
        Dim Str As String
        Dim lblLen As Short
        Dim cnt As UShort
        Dim rowid As Short

        ' tempStr is reset at the start of each build, and the click handlers copy it into Label2
        ' afterwards.
        tempStr = ""
        ' A new zero-filled 1600 x 16 buffer per build, so any byte not written below stays 0.
        PLC_Logic_Data = New Byte(1599, 15) {}

        rowid = -1

        For Each tmp In FLPMain.Controls

            If TypeOf (tmp) Is Panel Then
                pan = tmp
                ' Maps the panel to the information object that holds its condition tree and its
                ' list of output nodes.
                info = PLC_Information.FindInfoClass(pan)
                ' The output rows below are appended at loc + 1, so they follow whatever loc holds
                ' after this call.
                PLC_Condition_Node.LaddertoI(info.FirstLeafNode.RootNode, PLC_Logic_Data, loc)

                Dim outlist = info.PLC_OUT_NodeList
                For Each outnode In outlist

                    ' Each output node gets its own row directly after the rung's condition rows.
                    loc += CShort(1)

                    ' Row number is loc + 1 split into two bytes; for example loc 299 gives 300 =
                    ' &H12C, stored as 44 then 1.
                    PLC_Logic_Data(loc, 0) = (loc + 1) And 255
                    PLC_Logic_Data(loc, 1) = (loc + 1) >> 8
                    ' Kind 1 with marker 8 identifies an output row; the rung's closing row below
                    ' uses marker 9 instead.
                    PLC_Logic_Data(loc, 2) = 1
                    PLC_Logic_Data(loc, 3) = 8

                    ' Byte 4 is the output category: 0 flag, 1 counter, 2 timer, 3 function, 4
                    ' alarm code, 5 parameter write, 6 cycle timer, 7 Hpm6_Fun. Byte 7 separates
                    ' variants within a category, and an unmatched OUTType leaves bytes 4-15 at
                    ' zero.
                    Select Case outnode.OUTType
                        Case Enum_OutType.Flag_Out
                            PLC_Logic_Data(loc, 4) = 0
                            ' Flag number as 16 bits, low byte first, and the flag is also marked
                            ' as used in PLC_Debug_Use_Flag.
                            PLC_Logic_Data(loc, 5) = outnode.FlagValue And 255
                            PLC_Logic_Data(loc, 6) = (outnode.FlagValue >> 8) And 255
                            PLC_Logic_Data(loc, 7) = 0
                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next

                            PLC_Debug_Use_Flag(outnode.FlagValue) = True

                        ' Flag_h_Out, Flag_l_Out and Flag_p_Out repeat the Flag_Out layout with
                        ' byte 7 set to 1, 2 and 3 respectively.
                        Case Enum_OutType.Flag_h_Out
                            PLC_Logic_Data(loc, 4) = 0
                            PLC_Logic_Data(loc, 5) = outnode.FlagValue And 255
                            PLC_Logic_Data(loc, 6) = (outnode.FlagValue >> 8) And 255
                            PLC_Logic_Data(loc, 7) = 1
                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next

                            PLC_Debug_Use_Flag(outnode.FlagValue) = True

                        Case Enum_OutType.Flag_l_Out
                            PLC_Logic_Data(loc, 4) = 0
                            PLC_Logic_Data(loc, 5) = outnode.FlagValue And 255
                            PLC_Logic_Data(loc, 6) = (outnode.FlagValue >> 8) And 255
                            PLC_Logic_Data(loc, 7) = 2
                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next

                            PLC_Debug_Use_Flag(outnode.FlagValue) = True
                        Case Enum_OutType.Flag_p_Out
                            PLC_Logic_Data(loc, 4) = 0
                            PLC_Logic_Data(loc, 5) = outnode.FlagValue And 255
                            PLC_Logic_Data(loc, 6) = (outnode.FlagValue >> 8) And 255
                            PLC_Logic_Data(loc, 7) = 3
                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next

                            PLC_Debug_Use_Flag(outnode.FlagValue) = True

                        ' Counter outputs store the counter index in the single byte 5 and tell
                        ' reset, add and flip apart by byte 7 values 0, 1 and 2; each marks
                        ' PLC_Debug_Use_Counter.
                        Case Enum_OutType.Count_Reset_Out
                            PLC_Logic_Data(loc, 4) = 1
                            PLC_Logic_Data(loc, 5) = outnode.CounterValue
                            PLC_Logic_Data(loc, 6) = 0
                            PLC_Logic_Data(loc, 7) = 0
                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next

                            PLC_Debug_Use_Counter(outnode.CounterValue) = True

                        Case Enum_OutType.Count_Add_Lose_Out
                            PLC_Logic_Data(loc, 4) = 1
                            PLC_Logic_Data(loc, 5) = outnode.CounterValue
                            PLC_Logic_Data(loc, 6) = 0
                            PLC_Logic_Data(loc, 7) = 1
                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next

                            PLC_Debug_Use_Counter(outnode.CounterValue) = True
                        Case Enum_OutType.Count_Flip_Filp_Out
                            PLC_Logic_Data(loc, 4) = 1
                            PLC_Logic_Data(loc, 5) = outnode.CounterValue
                            PLC_Logic_Data(loc, 6) = 0
                            PLC_Logic_Data(loc, 7) = 2
                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next

                            PLC_Debug_Use_Counter(outnode.CounterValue) = True

                        ' Timer index in byte 5, recorded as used in PLC_Debug_Use_Timer.
                        Case Enum_OutType.Timer_Out
                            PLC_Logic_Data(loc, 4) = 2
                            PLC_Logic_Data(loc, 5) = outnode.TimerValue
                            PLC_Logic_Data(loc, 6) = 0
                            PLC_Logic_Data(loc, 7) = 0
                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next

                            PLC_Debug_Use_Timer(outnode.TimerValue) = True
                        ' Function number in byte 5; unlike flags, counters and timers, no
                        ' debug-use table is marked.
                        Case Enum_OutType.Function_Out
                            PLC_Logic_Data(loc, 4) = 3
                            PLC_Logic_Data(loc, 5) = outnode.FunValue
                            PLC_Logic_Data(loc, 6) = 0
                            PLC_Logic_Data(loc, 7) = 0
                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next

                        ' Alarm code as 16 bits, low byte first, in bytes 5-6.
                        Case Enum_OutType.Alarm_Code_Out
                            PLC_Logic_Data(loc, 4) = 4
                            PLC_Logic_Data(loc, 5) = outnode.AlarmValue And 255
                            PLC_Logic_Data(loc, 6) = (outnode.AlarmValue >> 8) And 255
                            PLC_Logic_Data(loc, 7) = 0

                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next
                        ' The only output that uses bytes 8-9: parameter address in bytes 5-6 and
                        ' value in bytes 8-9, each low byte first.
                        Case Enum_OutType.Write_ParaBuffer
                            PLC_Logic_Data(loc, 4) = 5
                            PLC_Logic_Data(loc, 5) = outnode.ParaAddress And 255
                            PLC_Logic_Data(loc, 6) = (outnode.ParaAddress >> 8) And 255
                            PLC_Logic_Data(loc, 7) = 0
                            PLC_Logic_Data(loc, 8) = outnode.ParaValue And 255
                            PLC_Logic_Data(loc, 9) = (outnode.ParaValue >> 8) And 255

                            For i = 10 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next
                        ' Reuses TimerValue in byte 5 but records it in PLC_Debug_Use_CycleTimer,
                        ' not the timer table.
                        Case Enum_OutType.CycleTimer_Out
                            PLC_Logic_Data(loc, 4) = 6
                            PLC_Logic_Data(loc, 5) = outnode.TimerValue
                            PLC_Logic_Data(loc, 6) = 0
                            PLC_Logic_Data(loc, 7) = 0
                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next

                            PLC_Debug_Use_CycleTimer(outnode.TimerValue) = True

                        ' Takes its byte 5 from CounterValue and marks no debug-use table.
                        Case Enum_OutType.Hpm6_Fun
                            PLC_Logic_Data(loc, 4) = 7
                            PLC_Logic_Data(loc, 5) = outnode.CounterValue
                            PLC_Logic_Data(loc, 6) = 0
                            PLC_Logic_Data(loc, 7) = 0
                            For i = 8 To 15
                                PLC_Logic_Data(loc, i) = 0
                            Next
                    End Select
                Next

                ' After all outputs, one closing row with kind 1, marker 9 and an all-zero payload
                ' ends the rung.
                loc += CShort(1)

                PLC_Logic_Data(loc, 0) = (loc + 1) And 255
                PLC_Logic_Data(loc, 1) = (loc + 1) >> 8
                PLC_Logic_Data(loc, 2) = 1
                PLC_Logic_Data(loc, 3) = 9

                For i = 4 To 15
                    PLC_Logic_Data(loc, i) = 0
                Next

                rowid = loc

                ' For Label and Varialbe
            ElseIf TypeOf (tmp) Is PLC_Label Then 'This is a Lable
                ' Length in characters; Len returns 0 for a Nothing string, so a missing text
                ' takes the empty branch.
                lblLen = Len(CType(tmp, PLC_Label).LblText)
                If (lblLen = 0) Then
                    ' An empty label still takes one row, filled with six blank characters, each
                    ' stored as the pair 0, 32.
                    state = 1
                    loc += CShort(1)

                    PLC_Logic_Data(loc, 0) = (loc + 1) And 255
                    PLC_Logic_Data(loc, 1) = (loc + 1) >> 8
                    PLC_Logic_Data(loc, 2) = 0
                    PLC_Logic_Data(loc, 3) = state

                    For i = 0 To 5
                        PLC_Logic_Data(loc, 4 + (i * 2)) = 0
                        PLC_Logic_Data(loc, 4 + (i * 2) + 1) = Asc(" ")
                    Next
                Else
                    ' num is the index of the last 6-character row. Lengths 6 and 7 give num 0 and
                    ' 1, so one and two rows, and 12 gives num 1, two rows.
                    Dim num = lblLen \ 6
                    If (lblLen Mod 6 = 0) Then
                        num = num - 1
                    End If

                    Str = CType(tmp, PLC_Label).LblText
                    ' Byte 3 of every row of this label holds the total number of rows the label
                    ' spans.
                    state = num + 1
                    For j = 0 To num
                        loc += CShort(1)
                        PLC_Logic_Data(loc, 0) = (loc + 1) And 255
                        PLC_Logic_Data(loc, 1) = (loc + 1) >> 8
                        PLC_Logic_Data(loc, 2) = 0
                        PLC_Logic_Data(loc, 3) = state

                        ' A tail shorter than 6 characters copies what remains and pads the rest
                        ' of the row with 0, 32 pairs.
                        If (lblLen < 6) Then
                            For i = 0 To (lblLen Mod 6) - 1
                                ' Each character is stored as a UTF-16 code unit, high byte first,
                                ' which is the reverse of the row-number byte order.
                                PLC_Logic_Data(loc, 4 + (i * 2)) = AscW(Mid(Str, i + 1, 1)) >> 8
                                PLC_Logic_Data(loc, 4 + (i * 2) + 1) = AscW(Mid(Str, i + 1, 1)) And 255
                            Next
                            For i = lblLen Mod 6 To 5
                                PLC_Logic_Data(loc, 4 + (i * 2)) = 0
                                PLC_Logic_Data(loc, 4 + (i * 2) + 1) = Asc(" ")
                            Next
                        Else
                            For i = 0 To 5
                                PLC_Logic_Data(loc, 4 + (i * 2)) = AscW(Mid(Str, i + 1, 1)) >> 8
                                PLC_Logic_Data(loc, 4 + (i * 2) + 1) = AscW(Mid(Str, i + 1, 1)) And 255
                            Next

                            ' Drops the 6 characters just written. For "ABCDEFGH", row 1 gets
                            ' ABCDEF, Str becomes "GH" with lblLen 2, and row 2 gets G and H plus
                            ' four blanks. When exactly 6 characters remain, lblLen stays 6, and
                            ' that row is the last one anyway.
                            If (lblLen > 6) Then
                                lblLen = lblLen - 6
                                Str = Strings.Right(Str, lblLen)
                            End If
                        End If
                    Next
                End If


            ElseIf TypeOf (tmp) Is PLC_Variable Then
                pv = CType(tmp, PLC_Variable)

                ' A variable takes one row, kind 2, marker 0: target index, X operand, operator, Y
                ' operand.
                loc += CShort(1)

                PLC_Logic_Data(loc, 0) = (loc + 1) And 255
                PLC_Logic_Data(loc, 1) = (loc + 1) >> 8
                PLC_Logic_Data(loc, 2) = 2
                PLC_Logic_Data(loc, 3) = 0

                ' Byte 4 is the target variable index and byte 5 the X operand type that selects
                ' the encoding below.
                PLC_Logic_Data(loc, 4) = pv.VarIndex
                PLC_Logic_Data(loc, 5) = pv.VarXType
                ' Variable index takes one byte, constant and input-board values take four bytes
                ' low first, and parameter address and comm index take two bytes. Any other type
                ' leaves bytes 6-9 zero.
                Select Case pv.VarXType
                    Case Enum_VarType.var_Varible   'Variable = 0,
                        PLC_Logic_Data(loc, 6) = pv.VarXVarIndex
                        PLC_Logic_Data(loc, 7) = 0
                        PLC_Logic_Data(loc, 8) = 0
                        PLC_Logic_Data(loc, 9) = 0
                    Case Enum_VarType.var_Const   'Constant = 1,
                        PLC_Logic_Data(loc, 6) = (pv.VarXConstValue And &HFF)
                        PLC_Logic_Data(loc, 7) = (pv.VarXConstValue >> 8) And &HFF
                        PLC_Logic_Data(loc, 8) = (pv.VarXConstValue >> 16) And &HFF
                        PLC_Logic_Data(loc, 9) = (pv.VarXConstValue >> 24)
                    Case Enum_VarType.var_InputBoard    'Input_Board = 2,
                        PLC_Logic_Data(loc, 6) = pv.VarXMeasureIndex And &HFF
                        PLC_Logic_Data(loc, 7) = (pv.VarXMeasureIndex >> 8) And &HFF
                        PLC_Logic_Data(loc, 8) = (pv.VarXMeasureIndex >> 16) And &HFF
                        PLC_Logic_Data(loc, 9) = (pv.VarXMeasureIndex >> 24)

                    Case Enum_VarType.var_ParamSet  'Param_Set = 3,
                        PLC_Logic_Data(loc, 6) = pv.VarXParameterAddress And &HFF
                        PLC_Logic_Data(loc, 7) = (pv.VarXParameterAddress >> 8) And &HFF
                        PLC_Logic_Data(loc, 8) = 0
                        PLC_Logic_Data(loc, 9) = 0

                    Case Enum_VarType.var_CommRt 'Comm_Rt = 4
                        PLC_Logic_Data(loc, 6) = pv.VarXCommRTIndex And &HFF
                        PLC_Logic_Data(loc, 7) = (pv.VarXCommRTIndex >> 8) And &HFF
                        PLC_Logic_Data(loc, 8) = 0
                        PLC_Logic_Data(loc, 9) = 0

                End Select

                ' Operator in byte 10; the Y operand then uses the same type-and-value encoding in
                ' bytes 11-15.
                PLC_Logic_Data(loc, 10) = pv.VarOperate
                PLC_Logic_Data(loc, 11) = pv.VarYType
                Select Case pv.VarYType
                    Case Enum_VarType.var_Varible   'Variable = 0,
                        PLC_Logic_Data(loc, 12) = pv.VarYVarIndex
                        PLC_Logic_Data(loc, 13) = 0
                        PLC_Logic_Data(loc, 14) = 0
                        PLC_Logic_Data(loc, 15) = 0
                    Case Enum_VarType.var_Const   'Constant = 1,
                        PLC_Logic_Data(loc, 12) = (pv.VarYConstValue And &HFF)
                        PLC_Logic_Data(loc, 13) = (pv.VarYConstValue >> 8) And &HFF
                        PLC_Logic_Data(loc, 14) = (pv.VarYConstValue >> 16) And &HFF
                        PLC_Logic_Data(loc, 15) = (pv.VarYConstValue >> 24)
                    Case Enum_VarType.var_InputBoard    'Input_Board = 2,
                        PLC_Logic_Data(loc, 12) = pv.VarYMeasureIndex And &HFF
                        PLC_Logic_Data(loc, 13) = (pv.VarYMeasureIndex >> 8) And &HFF
                        PLC_Logic_Data(loc, 14) = (pv.VarYMeasureIndex >> 16) And &HFF
                        PLC_Logic_Data(loc, 15) = (pv.VarYMeasureIndex >> 24)
                    Case Enum_VarType.var_ParamSet  'Param_Set = 3,
                        PLC_Logic_Data(loc, 12) = pv.VarYParameterAddress And &HFF
                        PLC_Logic_Data(loc, 13) = (pv.VarYParameterAddress >> 8) And &HFF
                        PLC_Logic_Data(loc, 14) = 0
                        PLC_Logic_Data(loc, 15) = 0
                    Case Enum_VarType.var_CommRt 'Comm_Rt = 4
                        PLC_Logic_Data(loc, 12) = pv.VarYCommRTIndex And &HFF
                        PLC_Logic_Data(loc, 13) = (pv.VarYCommRTIndex >> 8) And &HFF
                        PLC_Logic_Data(loc, 14) = 0
                        PLC_Logic_Data(loc, 15) = 0
                End Select

            End If
        Next
        ' Stores a right-sized copy holding only rows 0..loc for the current page, instead of the
        ' 1600-row working buffer.
        If loc >= 0 Then
            Dim tmpdata(loc, 15) As Byte
            For j = 0 To loc
                For i = 0 To 15
                    tmpdata(j, i) = PLC_Logic_Data(j, i)
                Next
            Next

            PLC_Page_LogicData_List(PLC_Page_Current_PageNum) = tmpdata
        Else
            ' With no rows, the current page's stored data is cleared, but only when the list
            ' exists and has entries.
            If (Not PLC_Page_LogicData_List Is Nothing) Then
                If PLC_Page_LogicData_List.Count > 0 Then
                    PLC_Page_LogicData_List(PLC_Page_Current_PageNum) = Nothing
                End If
            End If
        End If


        ' PLC_Count is 0 when nothing was written; the dump handlers use it as the row bound for
        ' PLC_Logic_Data.
        PLC_Count = loc + 1
        OpenNewPlcFlag = True

        ' Rebuilt from scratch, with "" for untagged pages, so list positions match tab indexes.
        PLC_Page_TabName_List.Clear()
        For Each t As TabPage In TabControl1.TabPages
            If t.Tag Is Nothing Then
                PLC_Page_TabName_List.Add("")
            Else
                PLC_Page_TabName_List.Add(t.Tag.ToString)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the rows and lists every byte in ListBox1 for inspection, without setting any
    ''' request flags.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WriteValue()
        Label2.Text = tempStr

        ListBox1.Items.Clear()
        If PLC_Count > 0 Then
            For i = 0 To PLC_Count - 1
                ' Prints a 1-based row header, then one line per byte as value followed by its
                ' index 0-15.
                ListBox1.Items.Add("----" & i + 1 & "-----")
                For j = 0 To 15
                    ListBox1.Items.Add(PLC_Logic_Data(i, j) & "----" & j)
                Next
            Next
        End If

    End Sub


    Private Sub ToolStripButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' ShowDialog blocks until the counter dialog closes; Close then runs on the same form
        ' instance.
        Frm_PLC_Counter.ShowDialog()
        Frm_PLC_Counter.Close()
    End Sub

    Private Sub ToolStripButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Frm_PLC_Timer.ShowDialog()
        Frm_PLC_Timer.Close()
    End Sub


    ''' <summary>
    ''' Sets WorkNum to 15 and raises ComCmd.WritePLC, then builds and dumps the rows exactly like
    ''' Button1_Click.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WorkNum = 15
        ComCmd.WritePLC = True

        WriteValue()
        Label2.Text = tempStr

        ListBox1.Items.Clear()
        If PLC_Count > 0 Then
            For i = 0 To PLC_Count - 1
                ListBox1.Items.Add("----" & i + 1 & "----")
                For j = 0 To 15
                    ListBox1.Items.Add(PLC_Logic_Data(i, j) & "---" & j)
                Next
            Next
        End If
    End Sub

    Private Sub TSBFun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Frm_PLC_Function.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only sets WorkNum to 16 and raises ComCmd.ReadPLC; nothing is built and the list is left
    ''' unchanged.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        WorkNum = 16
        ComCmd.ReadPLC = True

    End Sub


End Class
