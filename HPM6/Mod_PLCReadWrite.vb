' Moves the PLC logic program and its timer, counter and function-parameter tables between the
' editor and the controller, and rebuilds the ladder view from 16-byte logic rows. A write sends
' command 0 and then command 1 to PLC_Addr_PLCCount, then one padded block holding the count and
' the tables, then the flattened logic rows, and last command 2. Any failed step sets WorkNum to 0
' and stops. A read fetches the count register, then the tables, then eight registers per node,
' and splits each register into bytes before the rows go to SetPLC_Page_DataList. DrawLadder,
' RestoreNode and RestoreVariable turn rows into labels, formula items and rungs in
' Frm_PLC.FLPMain; these are tracked in PLC_ObjList, which InitPLC disposes, and MainBuild 6 or
' more selects the V6 routines with larger tables and a 1600-node limit.
Imports NorleNix.Common
Public Module Mod_PLCReadWrite
    ''' <summary>
    ''' These are byte addresses on the write side. Timer sits 2 bytes past PLC_Addr_PLCCount, just
    ''' after the two count bytes. Counter sits at &amp;H66 = 102 = 2 + 100 and Function at &amp;H8E
    ''' = 142 = 2 + 100 + 40. These are the offsets WritePLCData uses when it packs the count, 100
    ''' timer bytes and 40 counter bytes into one block.
    ''' </summary>
    Public Const PLC_Addr_PLCCount As UInteger = &H8180000UI
    Public Const PLC_Addr_Timer As UInteger = &H8180002UI
    Public Const PLC_Addr_Counter As UInteger = &H8180066UI
    Public Const PLC_Addr_Function As UInteger = &H818008EUI
    Public Const PLC_Addr_CycleTimer As UInteger = &H8180156UI
    Public Const PLC_Addr_CommRT As UInteger = &H81801A6UI
    Public Const PLC_Addr_CustomDis As UInteger = &H818035EUI
    Public Const PLC_Addr_LogicV11 As UInteger = &H8180156UI

    ''' <summary>
    ''' Holds one 16-byte row per logic node, 1600 rows in all, the same limit the V6 read and write
    ''' enforce on PLC_Count.
    ''' </summary>
    Public PLC_Logic_Data(1599, 16 - 1) As Byte
    Public PLC_Timer_Data(399) As Byte              '定时器数据+计数器数量，每个定时器包含定时器编号，时分秒，计次，状态字节
    Public PLC_Counter_Data(39) As Byte             '计数器数据，每个计数器包含定时器编号，计次，状态
    Public PLC_Function_Data(599) As Byte           '实时功能参数数据（如信道，PIN码等，一页24个参数）
    Public PLC_CycleTimer_Data(79) As Byte
    Public PLC_CommRT_Data(439) As Byte
    Public PLC_CustomDis_Data(1679) As Byte
    ''' <summary>
    ''' Set by CalePLCCount before a write, or from the first register read back. It is sent as two
    ''' bytes, low byte first.
    ''' </summary>
    Public PLC_Count As Integer = 0                 '逻辑总数
    ''' <summary>
    ''' Has the same value, 20000, as the &amp;H4E20 literal that ReadPLCData uses for the count
    ''' register.
    ''' </summary>
    Public Const PLC_Addr_ReadDataV11 As UShort = 20000
    Public Const PLC_Addr_DebugData As UShort = 6100
    ''' <summary>
    ''' Scratch buffer shared by both read routines. Each read replaces it with a new array of two
    ''' bytes per register received.
    ''' </summary>
    Private tempPLCData() As Byte
    Public PLC_Debug_Data(0 To 282) As UShort   '实时数据

    Public PLC_Debug_Use_Flag(0 To 287) As Boolean
    Public PLC_Debug_Use_Counter(0 To 19) As Boolean
    Public PLC_Debug_Use_Timer(0 To 79) As Boolean
    Public PLC_Debug_Use_Variable(0 To 39) As Boolean
    Public PLC_Debug_Use_CycleTimer(0 To 19) As Boolean
    Public PLC_Debug_Use_CommRT(0 To 79) As Boolean


    ''' <summary>
    ''' Resets the editor to an empty program. The count goes to zero, the tables are re-created
    ''' full of zeros at the V6 sizes, page data and the current page number are cleared, and every
    ''' control in PLC_ObjList is disposed so DrawLadder can fill it again.
    ''' </summary>
    Public Sub InitPLC()
        Dim ctl As Control
        PLC_Count = 0

        ' ReDim without Preserve allocates new zeroed arrays, so any values read earlier are
        ' dropped.
        ReDim PLC_Timer_Data(399)  '最多80个定时器，每个定时器包含定时器编号，时分秒，计次，状态字节,共400字节
        ReDim PLC_Counter_Data(39) '最多8个计数器，每个计数器包含定时器编号，计次，状态 共40字节
        ReDim PLC_Function_Data(599) '整合30页，但是只使用前20页
        ReDim PLC_CycleTimer_Data(79) '最多80个周期定时器
        ReDim PLC_CommRT_Data(439)
        ReDim PLC_CustomDis_Data(1679)

        ' Once this list is cleared, CalePLCCount has nothing to sum.
        PLC_Page_LogicData_List.Clear()
        Mod_PLC_Page.PLC_Page_Current_PageNum = 0

        ' Controls are disposed before the list is cleared. GC.Collect runs only when there was
        ' something to dispose.
        If PLC_ObjList.Count > 0 Then
            For Each ctl In PLC_ObjList
                ctl.Dispose()
                ctl = Nothing
            Next
            PLC_ObjList.Clear()
            GC.Collect()
        End If
    End Sub

    Public Sub Clear_PLC_Page_TabName_List()
        PLC_Page_TabName_List.Clear()
    End Sub

    ''' <summary>
    ''' Adds up the rows of every page's two-dimensional logic array, one row per node, and skips
    ''' pages that are Nothing; pages of 10 and 25 rows give 35. With an empty list, PLC_Count keeps
    ''' its previous value instead of being reset to zero.
    ''' </summary>
    Public Sub CalePLCCount()
        Dim LogicArray As Byte(,)
        If PLC_Page_LogicData_List.Count > 0 Then
            PLC_Count = 0
            For Each LogicArray In PLC_Page_LogicData_List
                If Not LogicArray Is Nothing Then
                    PLC_Count += LogicArray.GetLength(0)
                End If
            Next
        End If
    End Sub


    ''' <summary>
    ''' Writes the program in the older layout; build 6 and later branch to WritePLCDataBuildV6
    ''' before anything is sent. Returns True only when every step succeeds. A failed step sets
    ''' WorkNum to 0 and returns the function's default False, and an exception leaves False as
    ''' well.
    ''' </summary>
    Public Function WritePLCData() As Boolean
        WritePLCData = False
        If MainBuild >= 6 Then
            Return WritePLCDataBuildV6()
        End If
        CalePLCCount()
        ' This layout holds at most 800 nodes. Above that, nothing is sent and WorkNum is left
        ' unchanged.
        If PLC_Count > 800 Then
            Return False
        End If
        Try
            ProgressBar.Value = 10
            ' Function 9 sends a single command value to PLC_Addr_PLCCount: 0 here, 1 next, and 2
            ' at the end. The last two arguments step through 10–15, 15–20, 20–90 and 90–95 across
            ' the calls, while ProgressBar goes from 10 to 100.
            If ReadWriteData(0, 9, PLC_Addr_PLCCount, 0, Nothing, 10, 15) = False Then 'PLC开始写保留
                WorkNum = 0
                Return WritePLCData
            End If

            ' The 10 ms and 250 ms pauses separate command 0, command 1 and the first data write.
            CommonFun.DelayTime(10)

            If ReadWriteData(0, 9, PLC_Addr_PLCCount, 1, Nothing, 15, 20) = False Then 'PLC开始写更新
                WorkNum = 0
                Return WritePLCData
            End If
            CommonFun.DelayTime(250)
            '-----------------------------写逻辑总数，定时器数据，计数器数据，实时功能数据----------------------
            Dim PLC_CountData(1) As Byte
            ' The count is stored little-endian: 600 (&H258) gives the bytes &H58, &H02.
            PLC_CountData(0) = System.Convert.ToByte(PLC_Count And &HFF) '低字节放在前
            PLC_CountData(1) = System.Convert.ToByte(PLC_Count >> 8)

            ' The block is 383 bytes: 2 count bytes, the first 100 of the 400 timer bytes, 40
            ' counter bytes, then the first 240 of the 600 function bytes, in that order.
            Dim Arr(382) As Byte
            Array.Copy(PLC_CountData, 0, Arr, 0, PLC_CountData.Length)
            Array.Copy(PLC_Timer_Data, 0, Arr, PLC_CountData.Length, 100)
            Array.Copy(PLC_Counter_Data, 0, Arr, PLC_CountData.Length + 100, 40)
            Array.Copy(PLC_Function_Data, 0, Arr, PLC_CountData.Length + 100 + 40, 240)
            Dim i As Integer

            ' Rounds up to the next multiple of 32 and fills with zeros. 383 Mod 32 = 31, so 1
            ' byte is added and Data is 384 long; a length that is already a multiple of 32 still
            ' gains a full 32 bytes.
            Dim Data(Arr.Length + (32 - (Arr.Length Mod 32)) - 1) As Byte
            ' Bytes past the end of Arr stay zero in the padded buffer.
            For i = 0 To Arr.Length - 1 Step 1
                Data(i) = Arr(i)
            Next

            '--------------先写定时器，计数器，实时功能，同时记录长度-----------
            If ReadWriteData(0, 10, PLC_Addr_PLCCount, System.Convert.ToUInt16(Data.Length), Data, 20, 90) = False Then 'PLC写
                WorkNum = 0
                Return WritePLCData
            End If


            ' Logic rows are sent only when there are nodes. With PLC_Count 0 the sequence goes
            ' straight to command 2.
            If PLC_Count > 0 Then
                '----------------------------Logic数据。----------------------------------
                Dim tempArray() As Byte = GetSavePLCLogicData() '获取逻辑数据，并转为一维数组
                Dim Data2(tempArray.Length + (32 - (tempArray.Length Mod 32)) - 1) As Byte
                For i = 0 To tempArray.Length - 1
                    Data2(i) = tempArray(i)
                Next

                ' The logic goes to &H81803C0, which is &H3C0 = 960 bytes past PLC_Addr_PLCCount,
                ' beyond the 384-byte first block. Convert.ToUInt16 throws for lengths above
                ' 65535, and the Catch turns that into a False result.
                If ReadWriteData(0, 10, &H81803C0UI, System.Convert.ToUInt16(Data2.Length), Data2, 90, 95) = False Then 'PLC写
                    WorkNum = 0
                    Return WritePLCData
                End If
            End If
            '--------------------------------------------------------------
            '--------------------------允许开始逻辑编号循环-------------------------------
            If ReadWriteData(0, 9, PLC_Addr_PLCCount, 2, Nothing) = False Then 'PLC开始写编号
                WorkNum = 0
                Return WritePLCData
            End If
            WritePLCData = True
            ProgressBar.Value = 100
        Catch ex As Exception
            ' WorkNum 0 marks failure here as it does on every failed step. The exception text
            ' goes only to the debug output.
            WorkNum = 0 'Send Data Error
            Debug.Print(ex.ToString)
        End Try
    End Function


    ''' <summary>
    ''' Follows the same command and data order as WritePLCData, for build 6 and later. It sends the
    ''' whole of each table, allows up to 1600 nodes and shows a message when there are more. The
    ''' logic goes to &amp;H8180640, which is &amp;H640 = 1600 bytes past PLC_Addr_PLCCount.
    ''' </summary>
    Public Function WritePLCDataBuildV6() As Boolean
        Dim i As Integer
        Dim Arr() As Byte
        Dim PLC_CountData(1) As Byte

        Try
            CalePLCCount()
            ProgressBar.Value = 10
            ' Only this routine shows a message; the older one returns False without one.
            If PLC_Count > 1600 Then
                MsgBox(Info(info_Text.PLC节点数量超限), MsgBoxStyle.Information, Info(info_Text.提示))
                Return False
            End If

            If ReadWriteData(0, 9, PLC_Addr_PLCCount, 0, Nothing, 10, 15) = False Then 'PLC开始写保留
                WorkNum = 0
                Return False
            End If

            CommonFun.DelayTime(10)

            If ReadWriteData(0, 9, PLC_Addr_PLCCount, 1, Nothing, 15, 20) = False Then 'PLC开始写更新
                WorkNum = 0
                Return False
            End If
            CommonFun.DelayTime(250)
            PLC_CountData(0) = System.Convert.ToByte(PLC_Count And &HFF) '低字节放在前
            PLC_CountData(1) = System.Convert.ToByte(PLC_Count >> 8)
            ' ReDim sets the upper bound, so Arr holds 2 + 400 + 40 + 600 + 1 = 1043 bytes with
            ' the last one zero. The round-up then gives 1056, since 1043 Mod 32 = 19 and 13 bytes
            ' are added.
            ReDim Arr(2 + PLC_Timer_Data.Length + PLC_Counter_Data.Length + PLC_Function_Data.Length)

            Array.Copy(PLC_CountData, 0, Arr, 0, PLC_CountData.Length)
            ' Whole tables are copied, so a table resized elsewhere changes both the block length
            ' and every later offset.
            Array.Copy(PLC_Timer_Data, 0, Arr, PLC_CountData.Length, PLC_Timer_Data.Length)
            Array.Copy(PLC_Counter_Data, 0, Arr, PLC_CountData.Length + PLC_Timer_Data.Length, PLC_Counter_Data.Length)
            Array.Copy(PLC_Function_Data, 0, Arr, PLC_CountData.Length + PLC_Timer_Data.Length + PLC_Counter_Data.Length, PLC_Function_Data.Length)

            Dim Data(Arr.Length + (32 - (Arr.Length Mod 32)) - 1) As Byte
            For i = 0 To Arr.Length - 1 Step 1
                Data(i) = Arr(i)
            Next

            '--------------先写定时器，计数器，实时功能，同时记录长度-----------
            If ReadWriteData(0, 10, PLC_Addr_PLCCount, CUShort(Data.Length), Data, 20, 90) = False Then 'PLC写
                WorkNum = 0
                Return False
            End If

            If PLC_Count > 0 Then
                '----------------------------Logic数据。----------------------------------
                Dim tempArray() As Byte = GetSavePLCLogicData()              '获取逻辑数据，并转为一维数组
                Dim Data2(tempArray.Length + (32 - (tempArray.Length Mod 32)) - 1) As Byte
                For i = 0 To tempArray.Length - 1
                    Data2(i) = tempArray(i)
                Next
                ' CUShort throws OverflowException above 65535. The Catch below turns that into
                ' False with WorkNum 0.
                If ReadWriteData(0, 10, &H8180640UI, CUShort(Data2.Length), Data2, 90, 95) = False Then 'PLC写
                    WorkNum = 0
                    Return False
                End If
            End If

            If ReadWriteData(0, 9, PLC_Addr_PLCCount, 2, Nothing) = False Then 'PLC开始写编号
                WorkNum = 0
                Return False
            End If
            Return True
        Catch ex As Exception
            WorkNum = 0 'Send Data Error
            Debug.Print(ex.ToString)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Reads the program in the older layout, for builds below 6. Exceptions are not caught here. A
    ''' failed read sets WorkNum to 0 and returns the function's default False.
    ''' </summary>
    Public Function ReadPLCData() As Boolean
        If MainBuild >= 6 Then
            Return ReadPLCDataBuildV6()
        End If
        Dim i As Integer
        Dim DataCount As UShort

        Frm_PLC.ListBox2.Items.Clear()
        '-------------初始化配置-----


        DataCount = &H4E20US '读逻辑数量
        If ReadWriteData(ModAddr, PDU_Read, DataCount, 1, Nothing, , ) = False Then
            WorkNum = 0
            Return ReadPLCData
        End If
        ' The count is one register, 0 to 65535. It is stored in PLC_Count before the range check,
        ' so a rejected count remains in PLC_Count.
        PLC_Count = InData(0)


        '-----------------初始化定时器，计数器，实时功能----------------------------
        If PLC_Count > 800 Then
            Return False
        End If
        Dim DataLen As Short = -1
        Dim MaxLen As Short = -1
        ' Programs of 10 nodes or fewer pass -1 for the last two arguments; larger ones pass 40
        ' and 90.
        If PLC_Count > 10 Then
            DataLen = 40
            MaxLen = 90
        End If
        ' 190 registers = 380 bytes: 100 timer, 40 counter and 240 function bytes, the same split
        ' WritePLCData sends after the count.
        If ReadWriteData(ModAddr, PDU_Read, DataCount + 1US, 190, Nothing, DataLen, MaxLen) = False Then
            WorkNum = 0
            Return ReadPLCData
        End If
        ' Each 16-bit register becomes two bytes, low byte first: register &H1234 gives &H34, then
        ' &H12.
        ReDim tempPLCData(InData.Length * 2 - 1)
        For i = 0 To InData.Length - 1
            tempPLCData(i * 2) = System.Convert.ToByte(InData(i) And &HFFUS)            '先高字节 再低字节
            tempPLCData(i * 2 + 1) = System.Convert.ToByte(InData(i) >> 8US)
        Next

        ' Only the first 100 timer bytes and 240 function bytes are refilled. The rest of each
        ' table keeps its earlier contents.
        For i = 0 To 99
            PLC_Timer_Data(i) = tempPLCData(i)
        Next

        For i = 100 To 139
            PLC_Counter_Data(i - 100) = tempPLCData(i)
        Next

        For i = 140 To 379
            PLC_Function_Data(i - 140) = tempPLCData(i)
        Next
        '-- ----------------------------读取Logic----------------------------------
        If PLC_Count = 0 Then
            Return True
        End If

        ' Asks for 8 registers (16 bytes) per node. At the 800-node limit that is 6400 registers.
        If ReadWriteData(ModAddr, PDU_Read, DataCount + 480US, PLC_Count * 8, Nothing, 90, 100) = False Then
            WorkNum = 0
            Return ReadPLCData
        End If
        ' The flat array holds the received registers as bytes, row after row, in the same
        ' low-byte-first order.
        ReDim tempPLCData(InData.Length * 2 - 1)
        For i = 0 To InData.Length - 1
            tempPLCData(i * 2) = System.Convert.ToByte(InData(i) And &HFFUS)            '先高字节 再低字节
            tempPLCData(i * 2 + 1) = System.Convert.ToByte(InData(i) >> 8US)
        Next

        SetPLC_Page_DataList(tempPLCData)
        Return True
    End Function

    ''' <summary>
    ''' Handles build 6 and later. The count register is &amp;H2710 = 10000, the tables start at
    ''' 10001 and the logic rows at 10800, all read with function code 4. An exception returns False
    ''' without changing WorkNum.
    ''' </summary>
    Public Function ReadPLCDataBuildV6() As Boolean
        Dim i As Integer
        Dim DataCount As UShort
        Try
            Frm_PLC.ListBox2.Items.Clear()

            '-------------初始化配置-----
            DataCount = &H2710US '读逻辑数量
            If ReadWriteData(ModAddr, 4, DataCount, 1, Nothing, , ) = False Then
                WorkNum = 0
                Return False
            End If

            PLC_Count = InData(0)
            ' 1600 matches the rows of PLC_Logic_Data. As in the older read, PLC_Count has already
            ' been overwritten when the count is rejected.
            If PLC_Count > 1600 Then
                Return False
            End If

            '-----------------初始化定时器，计数器，实时功能----------------------------
            Dim DataLen As Short = -1
            Dim MaxLen As Short = -1

            ' Larger programs pass 40 and 70 here, and the logic read below passes 70 and 100.
            If PLC_Count > 10 Then
                DataLen = 40
                MaxLen = 70
            End If

            ' 520 registers = 1040 bytes, split into 400 timer, 40 counter and 600 function bytes,
            ' which fills each table completely.
            If ReadWriteData(ModAddr, 4, DataCount + 1US, 520, Nothing, DataLen, MaxLen) = False Then
                WorkNum = 0
                Return False
            End If

            ReDim tempPLCData(InData.Length * 2 - 1)
            For i = 0 To InData.Length - 1
                tempPLCData(i * 2) = System.Convert.ToByte(InData(i) And &HFFUS)            '先高字节 再低字节
                tempPLCData(i * 2 + 1) = System.Convert.ToByte(InData(i) >> 8US)
            Next


            For i = 0 To 399
                PLC_Timer_Data(i) = tempPLCData(i)
            Next
            For i = 400 To 439
                PLC_Counter_Data(i - 400) = tempPLCData(i)
            Next
            For i = 440 To 1039
                PLC_Function_Data(i - 440) = tempPLCData(i)
            Next

            '---------------------------读取Logic----------------------------------
            If PLC_Count = 0 Then
                Return True
            End If

            ' PLC_Count * 16 / 2 is a Double division converted for the call; 100 nodes ask for
            ' 800 registers.
            If ReadWriteData(ModAddr, 4, DataCount + 800US, PLC_Count * 16 / 2, Nothing, 70, 100) = False Then
                WorkNum = 0
                Return False
            End If

            ReDim tempPLCData(InData.Length * 2 - 1)
            For i = 0 To InData.Length - 1
                ' CByte cannot overflow here, because masking or shifting brings each value into
                ' the range 0 to 255.
                tempPLCData(i * 2) = CByte(InData(i) And &HFFUS)            '先高字节 再低字节
                tempPLCData(i * 2 + 1) = CByte(InData(i) >> 8US)
            Next

            SetPLC_Page_DataList(tempPLCData)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds program items from Rows 16-byte rows and puts them into Frm_PLC.FLPMain from
    ''' position Index on: label rows (byte 2 = 0, byte 3 the label's row count, six UTF-16
    ''' characters high byte first), formula rows (byte 2 = 2) and rungs (byte 2 = 1). A rung's
    ''' instruction rows (byte 3: LD/LDNOT, AND/ANDNOT, OR/ORNOT, ANDLD, ORLD) rebuild its condition
    ''' tree with a stack, each leaf through RestoreNode; output rows (8) become its outputs and the
    ''' end row (9) closes it.
    ''' </summary>
    Public Sub DrawLadder(ByVal Data(,) As Byte, ByVal Rows As Integer, ByVal Index As Integer)
        ' Controls are collected first and added to the panel in one batch after parsing.
        Dim items As New List(Of Control)
        ' Each stack entry is a finished condition sub-tree still waiting to be joined. LD and
        ' LDNOT start a new entry.
        Dim stack As New Stack(Of PLC_Condition_Node)
        ' Holds the outputs of the rung being parsed. They go to CreateRung at the end row, and
        ' then the list is replaced.
        Dim outs As New List(Of PLC_OUT_Node)
        Dim i As Integer = 0
        ' Keeps the loop inside the array whatever count the caller passes.
        Rows = Math.Min(Rows, Data.GetLength(0))
        While i < Rows
            Select Case Data(i, 2)
                Case 0
                    ' A row count of zero is treated as 1, so the loop always advances.
                    Dim n As Integer = Math.Max(1, CInt(Data(i, 3)))
                    Dim txt As String = ""
                    ' Each row gives six characters from bytes 4–15, high byte first: &H00, &H41
                    ' make "A". Rows at or past Rows are not read, but i still moves by n, which
                    ' ends the loop.
                    For j As Integer = i To Math.Min(i + n, Rows) - 1
                        For k As Integer = 0 To 5
                            txt &= ChrW(CInt(Data(j, 4 + k * 2)) * 256 + Data(j, 5 + k * 2))
                        Next
                    Next
                    Dim lbl As New PLC_Label
                    ' Trailing padding spaces and NUL characters are dropped.
                    lbl.LblText = txt.TrimEnd(" "c, ChrW(0))
                    items.Add(lbl)
                    i += n
                Case 2
                    items.Add(RestoreVariable(Data, i))
                    i += 1
                Case 1
                    Dim code As LogicType = Data(i, 3)
                    Select Case code
                        ' This is a range over the enum values, so it relies on LD through ORNOT
                        ' being numbered consecutively, including the NOT forms.
                        Case LogicType.LD To LogicType.ORNOT
                            Dim leaf As New PLC_Condition_Node
                            RestoreNode(leaf, i, Data)
                            ' The lower caption is shown only when RestoreNode filled it.
                            leaf.LblBottom.Visible = leaf.LblBottom.Text <> ""
                            If code = LogicType.LDNOT Or code = LogicType.ANDNOT Or code = LogicType.ORNOT Then leaf.NodePolarity = Enum_NodePolarity.NormallyClosed
                            ' An AND or OR with nothing on the stack starts a branch, just as LD
                            ' does.
                            If code = LogicType.LD Or code = LogicType.LDNOT Or stack.Count = 0 Then
                                stack.Push(leaf)
                            Else
                                Dim kind = If(code = LogicType.AND_ Or code = LogicType.ANDNOT, Enum_NodeType.AND_S, Enum_NodeType.OR_P)
                                ' Joins with the top entry only: LD A, AND B, OR C gives (A AND B)
                                ' OR C.
                                stack.Push(PLC_Condition_Node.Combine(stack.Pop(), leaf, kind))
                            End If
                        Case LogicType.ANDLD, LogicType.ORLD
                            ' ANDLD and ORLD join the two newest branches, with the older one
                            ' first. When fewer than two are on the stack, the row is ignored.
                            If stack.Count >= 2 Then
                                Dim b = stack.Pop()
                                stack.Push(PLC_Condition_Node.Combine(stack.Pop(), b, If(code = LogicType.ANDLD, Enum_NodeType.AND_S, Enum_NodeType.OR_P)))
                            End If
                        Case LogicType.OUT
                            Dim o As New PLC_OUT_Node
                            o.FromRow(Data, i)
                            outs.Add(o)
                        Case LogicType.END_
                            ' Branches still open are chained in series from the newest back: a
                            ' stack A, B, C with C on top gives A AND (B AND C).
                            If stack.Count > 0 Then
                                Dim root = stack.Pop()
                                While stack.Count > 0
                                    root = PLC_Condition_Node.Combine(stack.Pop(), root, Enum_NodeType.AND_S)
                                End While
                                items.Add(CreateRung(root, outs))
                            End If
                            ' The list is reset even when no rung was built, so outputs before an
                            ' end row without conditions are dropped.
                            outs = New List(Of PLC_OUT_Node)
                    End Select
                    i += 1
                ' Rows of an unknown type are skipped one at a time.
                Case Else
                    i += 1
            End Select
        End While
        Dim flp As FlowLayoutPanel = Frm_PLC.FLPMain
        flp.SuspendLayout()
        For Each c In items
            flp.Controls.Add(c)
            ' Keeps the new items in order from position Index. With Index 2, the first item goes
            ' to 2 and the next to 3; an Index past the end places them last.
            flp.Controls.SetChildIndex(c, Math.Min(Index, flp.Controls.Count - 1))
            ' Listing them in PLC_ObjList lets InitPLC dispose them later.
            PLC_ObjList.Add(c)
            Index += 1
        Next
        flp.ResumeLayout()
    End Sub

    ''' <summary>A formula row: byte 4 the variable, 5 and 6-9 the X operand, 10 the operator, 11 and 12-15 Y.</summary>
    Private Function RestoreVariable(ByVal d(,) As Byte, ByVal i As Integer) As PLC_Variable
        Dim pv As New PLC_Variable
        pv.VarIndex = d(i, 4)
        ' Variables are shown one-based, so index 0 appears as X1.
        pv.VarName = "X" & (d(i, 4) + 1)
        pv.VarOperate = d(i, 10)
        ' Operands are 32-bit little-endian; bytes 6–9 = 10, 0, 0, 0 give x = 10. The same four
        ' bytes serve every operand type, and each type keeps only the bits it uses.
        Dim x As UInteger = CUInt(d(i, 6)) Or CUInt(d(i, 7)) << 8 Or CUInt(d(i, 8)) << 16 Or CUInt(d(i, 9)) << 24
        Dim y As UInteger = CUInt(d(i, 12)) Or CUInt(d(i, 13)) << 8 Or CUInt(d(i, 14)) << 16 Or CUInt(d(i, 15)) << 24
        pv.VarXType = d(i, 5)
        Select Case pv.VarXType
            Case Variable_Type.变量 : pv.VarXVarIndex = CByte(x And &HFF)
            Case Variable_Type.常量 : pv.VarXConstValue = x
            Case Variable_Type.测量量 : pv.VarXMeasureIndex = CInt(x)
            Case Variable_Type.配置量 : pv.VarXParameterAddress = CUShort(x And &HFFFF)
            Case Variable_Type.通信量 : pv.VarXCommRTIndex = CUShort(x And &HFFFF)
        End Select
        pv.VarYType = d(i, 11)
        Select Case pv.VarYType
            Case Variable_Type.变量 : pv.VarYVarIndex = CByte(y And &HFF)
            Case Variable_Type.常量 : pv.VarYConstValue = y
            Case Variable_Type.测量量 : pv.VarYMeasureIndex = CInt(y)
            Case Variable_Type.配置量 : pv.VarYParameterAddress = CUShort(y And &HFFFF)
            Case Variable_Type.通信量 : pv.VarYCommRTIndex = CUShort(y And &HFFFF)
        End Select
        ' The same text Frm_Variable gives the row.
        Dim op As String = PLC_Define.Str_Variable_Operator_C(Math.Min(CInt(pv.VarOperate), PLC_Define.Str_Variable_Operator_C.Length - 1))
        Dim tx As String = OperandText(pv.VarXType, x), ty As String = OperandText(pv.VarYType, y)
        ' Add, subtract and multiply use call form, such as X1 = op(tx,ty). Negate has one
        ' operand, and shift puts "&" before the operator text. Every other operator is written
        ' infix.
        Select Case pv.VarOperate
            Case Variable_Operator.相加, Variable_Operator.相减, Variable_Operator.相乘
                pv.Label2.Text = pv.VarName & " = " & op & "(" & tx & "," & ty & ")"
            Case Variable_Operator.取反
                pv.Label2.Text = pv.VarName & " = " & op & "(" & tx & ")"
            Case Variable_Operator.移位
                pv.Label2.Text = pv.VarName & " = " & tx & " &" & op & " " & ty
            Case Else
                pv.Label2.Text = pv.VarName & " = " & tx & " " & op & " " & ty
        End Select
        Return pv
    End Function

    ''' <summary>
    ''' Builds the text for one operand. A variable is shown one-based from the low byte, and a
    ''' configuration value as P plus the low 16 bits. A measurement is shown by name in the current
    ''' language, and a communication value by name when its index is in range, otherwise as a
    ''' number. Constants and any other type are shown in decimal.
    ''' </summary>
    Private Function OperandText(ByVal t As Variable_Type, ByVal v As UInteger) As String
        Select Case t
            Case Variable_Type.变量 : Return "X" & ((v And &HFF) + 1)
            Case Variable_Type.配置量 : Return "P" & (v And &HFFFF)
            Case Variable_Type.测量量 : Return GetLanString(CInt(v), Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
            Case Variable_Type.通信量 : Return If(v < Str_CommRT.Length, Str_CommRT(v), CStr(v))
            Case Else : Return CStr(v)
        End Select
    End Function

    ''' <summary>
    ''' A rung: a panel holding its head (PLC_User_Head), the leaves of Root and its outputs, with
    ''' its PLC_Information in Tag. Outputs and conditions dropped on it join the rung.
    ''' </summary>
    Public Function CreateRung(ByVal Root As PLC_Condition_Node, ByVal Outs As List(Of PLC_OUT_Node)) As Panel
        ' AllowDrop lets the panel receive outputs and conditions through Rung_DragEnter and
        ' Rung_DragDrop.
        Dim pnl As New Panel With {.Margin = New Padding(0, 2, 0, 2), .AllowDrop = True, .BackColor = Color.Transparent}
        Dim info As New PLC_Information With {.ParentPNL = pnl}
        pnl.Tag = info
        ' Rung_DragDrop looks this info up again from the panel through
        ' PLC_Information.FindInfoClass.
        PLC_Information.PLC_InfoList.Add(info)
        Dim head As New PLC_User_Head
        head.InfoClass = info
        head.Location = New Point(0, 0)
        pnl.Controls.Add(head)
        ' The outputs are already in the info when DrawRung runs.
        info.PLC_OUT_NodeList.AddRange(Outs)
        AddHandler pnl.DragEnter, AddressOf Rung_DragEnter
        AddHandler pnl.DragDrop, AddressOf Rung_DragDrop
        PLC_Condition_Node.DrawRung(info, Root)
        Return pnl
    End Function

    ''' <summary>
    ''' Offers Copy only for a dragged output or condition node. Anything else gets
    ''' DragDropEffects.None, which refuses the drop.
    ''' </summary>
    Private Sub Rung_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs)
        If e.Data.GetDataPresent(GetType(PLC_OUT_Node)) Or e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>An output joins the rung's outputs; a condition goes in series at the end of the rung.</summary>
    Private Sub Rung_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs)
        Dim pnl As Panel = sender
        Dim info = PLC_Information.FindInfoClass(pnl)
        ' The insertion marker is hidden whatever is dropped.
        If PLC_Define.MarkLine IsNot Nothing Then PLC_Define.MarkLine.Visible = False
        Dim first = info.FirstLeafNode
        ' A rung with no leaf has no tree to extend, so the drop is ignored.
        If first Is Nothing Then Exit Sub
        Dim root = first.RootNode
        If e.Data.GetDataPresent(GetType(PLC_OUT_Node)) Then
            ' An index equal to the count puts the output after the existing ones.
            info.InsertToOUTList(e.Data.GetData(GetType(PLC_OUT_Node)), info.PLC_OUT_NodeList.Count)
        ElseIf e.Data.GetDataPresent(GetType(PLC_Condition_Node)) Then
            ' The whole existing tree and the dropped node are joined in series.
            root = PLC_Condition_Node.Combine(root, e.Data.GetData(GetType(PLC_Condition_Node)), Enum_NodeType.AND_S)
        End If
        ' Redraws with the new root, or with the old one when neither type was present.
        PLC_Condition_Node.DrawRung(info, root)
    End Sub

    ''' <summary>
    ''' Fills a leaf from row i. Byte 4 selects the condition type and the later bytes carry its
    ''' operands. LblTop gets the name and LblBottom the comparison text.
    ''' </summary>
    Private Sub RestoreNode(ByRef tempNode As PLC_Condition_Node, ByVal i As Integer, ByVal tempPLCData(,) As Byte)
        Dim unit As String
        tempNode.NodeType = Enum_NodeType.Leaf
        tempNode.NodeConditionType = tempPLCData(i, 4)

        Select Case tempPLCData(i, 4)
            Case Enum_NodeConditionType.输出标签
                ' Reads a 16-bit value, low byte in byte 5: &HF7, &H01 give 503. That is 500 or
                ' more, so entry 3 of the Output table is shown; values below 500 index the alarm
                ' output table directly.
                tempNode.Source = CUShort((tempPLCData(i, 6) * 256) + tempPLCData(i, 5))
                If tempNode.Source >= 500 Then
                    If Language = _Language.简体中文 Then
                        tempNode.LblTop.Text = Output_C(tempNode.Source - 500)
                    ElseIf Language = _Language.繁体中文 Then
                        tempNode.LblTop.Text = Output_TW(tempNode.Source - 500)
                    Else
                        tempNode.LblTop.Text = Output_E(tempNode.Source - 500)
                    End If
                Else
                    If Language = _Language.简体中文 Then
                        tempNode.LblTop.Text = OutputAlarm_C(tempNode.Source)
                    ElseIf Language = _Language.繁体中文 Then
                        tempNode.LblTop.Text = OutputAlarm_TW(tempNode.Source)
                    Else
                        tempNode.LblTop.Text = OutputAlarm_E(tempNode.Source)
                    End If
                End If

            Case Enum_NodeConditionType.计数器
                tempNode.Counter = tempPLCData(i, 5)
                ' Counters and timers are stored zero-based and shown one-based.
                tempNode.LblTop.Text = GetLanStr("计数器 ", "Counter# ", "計數器 ") + CStr(tempNode.Counter + 1)

            Case Enum_NodeConditionType.定时器
                tempNode.Timer = tempPLCData(i, 5)
                tempNode.LblTop.Text = GetLanStr("定时器 ", "Timer# ", "定時器 ") + CStr(tempNode.Timer + 1)

            Case Enum_NodeConditionType.实时仪表值
                tempNode.Instrument = tempPLCData(i, 5)
                tempNode.InstrumentOperator_ID = tempPLCData(i, 7)
                ' Builds little-endian 32-bit values from bytes 8–11 and 12–15 using Double
                ' arithmetic. A top byte of &H80 or more gives more than Integer.MaxValue, and
                ' CInt throws OverflowException.
                tempNode.Operator_Value1 = CInt((tempPLCData(i, 11) * 2 ^ 24) + (tempPLCData(i, 10) * 2 ^ 16) + (tempPLCData(i, 9) * 2 ^ 8) + tempPLCData(i, 8))
                tempNode.Operator_Value2 = CInt((tempPLCData(i, 15) * 2 ^ 24) + (tempPLCData(i, 14) * 2 ^ 16) + (tempPLCData(i, 13) * 2 ^ 8) + tempPLCData(i, 12))
                tempNode.LblTop.Text = GetLanString(tempNode.Instrument, Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
                unit = GetUnit(tempNode.Instrument)
                ' Operator 5 takes two limits and shows "value1 op value2". Every other operator
                ' shows the operator and value1 only.
                If tempNode.InstrumentOperator_ID = 5 Then '选择物理量区分单位
                    Select Case tempNode.Instrument
                        Case E_Instrument.电池电压
                            ' Stored values carry fixed decimals. Battery voltage and the listed
                            ' power and energy values are in tenths, frequencies in hundredths and
                            ' power factors in thousandths, so 5000 for a frequency shows 50.00Hz.
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") + unit + Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value2 / 10, "0.0") + unit
                        Case E_Instrument.电网频率, E_Instrument.负载频率
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 100, "0.00") + unit + Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value2 / 100, "0.00") + unit
                        Case E_Instrument.负载A相功率因数, E_Instrument.负载B相功率因数, E_Instrument.负载C相功率因数, E_Instrument.负载平均功率因数
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 1000, "0.000") + unit + Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value2 / 1000, "0.000") + unit
                        Case E_Instrument.负载A相电流, E_Instrument.负载B相电流, E_Instrument.负载C相电流, E_Instrument.负载A相有功功率, E_Instrument.负载B相有功功率, E_Instrument.负载C相有功功率, E_Instrument.负载总有功功率, E_Instrument.负载A相无功功率, E_Instrument.负载B相无功功率, E_Instrument.负载C相无功功率, E_Instrument.负载总无功功率, E_Instrument.负载A相视在功率, E_Instrument.负载B相视在功率, E_Instrument.负载C相视在功率, E_Instrument.负载总视在功率, E_Instrument.总容量百分比, E_Instrument.机组容量百分比, E_Instrument.负载有功电能, E_Instrument.负载无功电能, E_Instrument.负载视在电能, E_Instrument.电能表有功电能, E_Instrument.电能表无功电能, E_Instrument.电能表视在电能, E_Instrument.时间, E_Instrument.电网Aph有功功率, E_Instrument.电网Bph有功功率, E_Instrument.电网Cph有功功率, E_Instrument.总负载百分比, E_Instrument.机组负载百分比, E_Instrument.电网有功电能, E_Instrument.电网无功电能, E_Instrument.电网视在电能
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") + unit + Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value2 / 10, "0.0") + unit
                        Case E_Instrument.电网功率条件
                            ' The scale here follows configuration entry 0: 1 or 2 means tenths,
                            ' and 3, 4 or any other value a whole number. GetUnit reads the same
                            ' entry to choose the unit.
                            If Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 1 Or Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 2 Then
                                tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") + unit + Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value2 / 10, "0.0") + unit
                            ElseIf Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 3 Or Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 4 Then
                                tempNode.LblBottom.Text = CStr(tempNode.Operator_Value1) + unit + Str_Operator_C(tempNode.InstrumentOperator_ID) + CStr(tempNode.Operator_Value2) + unit
                            Else
                                tempNode.LblBottom.Text = CStr(tempNode.Operator_Value1) + unit + Str_Operator_C(tempNode.InstrumentOperator_ID) + CStr(tempNode.Operator_Value2) + unit
                            End If
                        Case E_Instrument.机组功率条件
                            ' Applies the same rule using configuration entry 43.
                            If Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 1 Or Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 2 Then
                                tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") + unit + Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value2 / 10, "0.0") + unit
                            ElseIf Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 3 Or Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 4 Then
                                tempNode.LblBottom.Text = CStr(tempNode.Operator_Value1) + unit + Str_Operator_C(tempNode.InstrumentOperator_ID) + CStr(tempNode.Operator_Value2) + unit
                            Else
                                tempNode.LblBottom.Text = CStr(tempNode.Operator_Value1) + unit + Str_Operator_C(tempNode.InstrumentOperator_ID) + CStr(tempNode.Operator_Value2) + unit
                            End If
                        Case Else
                            tempNode.LblBottom.Text = CStr(tempNode.Operator_Value1) + unit + Str_Operator_C(tempNode.InstrumentOperator_ID) + CStr(tempNode.Operator_Value2) + unit
                    End Select
                Else '非选择物理量的情况，一种单位
                    ' Single-limit form, with the same scaling as the two-limit form above.
                    Select Case tempNode.Instrument
                        Case E_Instrument.电池电压
                            tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value1 / 10, "0.0") + unit
                        Case E_Instrument.电网频率, E_Instrument.负载频率
                            tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value1 / 100, "0.00") + unit
                        Case E_Instrument.负载A相功率因数, E_Instrument.负载B相功率因数, E_Instrument.负载C相功率因数, E_Instrument.负载平均功率因数
                            tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value1 / 1000, "0.000") + unit
                        Case E_Instrument.负载A相电流, E_Instrument.负载B相电流, E_Instrument.负载C相电流, E_Instrument.负载A相有功功率, E_Instrument.负载B相有功功率, E_Instrument.负载C相有功功率, E_Instrument.负载总有功功率, E_Instrument.负载A相无功功率, E_Instrument.负载B相无功功率, E_Instrument.负载C相无功功率, E_Instrument.负载总无功功率, E_Instrument.负载A相视在功率, E_Instrument.负载B相视在功率, E_Instrument.负载C相视在功率, E_Instrument.负载总视在功率, E_Instrument.总容量百分比, E_Instrument.机组容量百分比, E_Instrument.负载有功电能, E_Instrument.负载无功电能, E_Instrument.负载视在电能, E_Instrument.电能表有功电能, E_Instrument.电能表无功电能, E_Instrument.电能表视在电能, E_Instrument.时间, E_Instrument.电网Aph有功功率, E_Instrument.电网Bph有功功率, E_Instrument.电网Cph有功功率, E_Instrument.总负载百分比, E_Instrument.机组负载百分比, E_Instrument.电网有功电能, E_Instrument.电网无功电能, E_Instrument.电网视在电能
                            tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value1 / 10, "0.0") + unit
                        Case E_Instrument.电网功率条件
                            If Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 1 Or Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 2 Then
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value1 / 10, "0.0") + unit
                            ElseIf Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 3 Or Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 4 Then
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) + CStr(tempNode.Operator_Value1) + unit
                            Else
                                ' Outside values 1–4 no unit is appended. GetUnit returns an empty
                                ' string for those values anyway.
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) + CStr(tempNode.Operator_Value1)
                            End If
                        Case E_Instrument.机组功率条件
                            If Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 1 Or Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 2 Then
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) + Format(tempNode.Operator_Value1 / 10, "0.0") + unit
                            ElseIf Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 3 Or Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 4 Then
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) + CStr(tempNode.Operator_Value1) + unit
                            Else
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) + CStr(tempNode.Operator_Value1)
                            End If
                        Case Else
                            tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) + CStr(tempNode.Operator_Value1) + unit
                    End Select
                End If

            Case Enum_NodeConditionType.变量
                tempNode.VariableNum = tempPLCData(i, 5)
                tempNode.VariableOperator_ID = tempPLCData(i, 7)
                ' Uses the same 32-bit decoding and the same CInt limit as the instrument values.
                tempNode.VariableValue1 = CInt((tempPLCData(i, 11) * 2 ^ 24) + (tempPLCData(i, 10) * 2 ^ 16) + (tempPLCData(i, 9) * 2 ^ 8) + tempPLCData(i, 8))
                tempNode.VariableValue2 = CInt((tempPLCData(i, 15) * 2 ^ 24) + (tempPLCData(i, 14) * 2 ^ 16) + (tempPLCData(i, 13) * 2 ^ 8) + tempPLCData(i, 12))
                tempNode.LblTop.Text = "X" + CStr(tempNode.VariableNum + 1)
                If tempNode.VariableOperator_ID = 5 Then
                    tempNode.LblBottom.Text = CStr(tempNode.VariableValue1) + Str_Operator_C(tempNode.VariableOperator_ID) + CStr(tempNode.VariableValue2)
                Else
                    tempNode.LblBottom.Text = Str_Operator_C(tempNode.VariableOperator_ID) + CStr(tempNode.VariableValue1)
                End If

            Case Enum_NodeConditionType.时间段 '小时+分钟 起止
                ' The high byte is the hour and the low byte the minute. Bytes 8–9 = 30, 7 give
                ' 7*256 + 30 = 1822, shown as 07:30.
                tempNode.StartTime = CUShort((tempPLCData(i, 9) * 256) + tempPLCData(i, 8))
                tempNode.EndTime = CUShort((tempPLCData(i, 11) * 256) + tempPLCData(i, 10))
                tempNode.LblTop.Text = Format(CUShort(tempNode.StartTime >> 8), "00") + ":" + Format(tempNode.StartTime And &HFFUS, "00") + "->" + Format(CUShort(tempNode.EndTime >> 8), "00") + ":" + Format(tempNode.EndTime And &HFFUS, "00")

            Case Enum_NodeConditionType.星期 'week的单选
                tempNode.DayOfWeek = tempPLCData(i, 8)
                ' The value is a bit mask, and GetDisplayStr lists the name of each set bit.
                tempNode.LblTop.Text = GetDisplayStr(tempNode.DayOfWeek, Str_Week_C, Str_Week_E, Str_Week_TW)

            Case Enum_NodeConditionType.月份中的日期
                ' Built in Double and converted with CUInt, so all 32 bits can be set, one for
                ' each entry of the day table.
                tempNode.DayOfMonth = CUInt((tempPLCData(i, 11) * 2 ^ 24) + (tempPLCData(i, 10) * 2 ^ 16) + (tempPLCData(i, 9) * 2 ^ 8) + tempPLCData(i, 8))
                tempNode.LblTop.Text = GetDisplayStr(tempNode.DayOfMonth, Str_Day_C, Str_Day_E, Str_Day_TW)

            Case Enum_NodeConditionType.月份中的周数    '周数的单选
                tempNode.WeekInMonth = tempPLCData(i, 8)
                tempNode.LblTop.Text = GetDisplayStr(tempNode.WeekInMonth, Str_WeekInMonth_C, Str_WeekInMonth_E, Str_WeekInMonth_TW)

            Case Enum_NodeConditionType.一年中的月份
                tempNode.Month = CUShort((tempPLCData(i, 9) * 256) + tempPLCData(i, 8))
                tempNode.LblTop.Text = GetDisplayStr(tempNode.Month, Str_Month_C, Str_Month_E, Str_Month_TW)


            Case Enum_NodeConditionType.一年中的年份
                tempNode.Year = tempPLCData(i, 8)
                ' The byte is the year within the century: 24 shows 2024.
                tempNode.LblTop.Text = "20" + CStr(CUInt(tempNode.Year))

            Case Enum_NodeConditionType.按键
                tempNode.Buttons = CUShort((tempPLCData(i, 9) * 256) + tempPLCData(i, 8))
                tempNode.LblTop.Text = GetDisplayStr(tempNode.Buttons, Str_Button_20_C, Str_Button_20_E, Str_Button_20_TW)

            Case Enum_NodeConditionType.参数设置
                ' The address is 16-bit little-endian from bytes 5–6 and is shown as P followed by
                ' the address.
                tempNode.Parameter_Address = (tempPLCData(i, 6) * 256) + tempPLCData(i, 5)
                tempNode.VariableOperator_ID = tempPLCData(i, 7)
                tempNode.VariableValue1 = CInt((tempPLCData(i, 11) * 2 ^ 24) + (tempPLCData(i, 10) * 2 ^ 16) + (tempPLCData(i, 9) * 2 ^ 8) + tempPLCData(i, 8))
                tempNode.VariableValue2 = CInt((tempPLCData(i, 15) * 2 ^ 24) + (tempPLCData(i, 14) * 2 ^ 16) + (tempPLCData(i, 13) * 2 ^ 8) + tempPLCData(i, 12))
                tempNode.LblTop.Text = "P" + CStr(tempNode.Parameter_Address)
                If tempNode.VariableOperator_ID = 5 Then
                    tempNode.LblBottom.Text = CStr(tempNode.VariableValue1) + Str_Operator_C(tempNode.VariableOperator_ID) + CStr(tempNode.VariableValue2)
                Else
                    tempNode.LblBottom.Text = Str_Operator_C(tempNode.VariableOperator_ID) + CStr(tempNode.VariableValue1)
                End If

            Case Enum_NodeConditionType.周期定时器
                tempNode.Timer = tempPLCData(i, 5)
                ' Periodic timers reuse the Timer field; only the condition type tells them apart
                ' from ordinary timers.
                tempNode.LblTop.Text = GetLanStr("周期定时器 ", "Timer# ", "周期定時器 ") + CStr(tempNode.Timer + 1)

            Case Enum_NodeConditionType.实时通讯
                tempNode.VariableNum = tempPLCData(i, 5)
                tempNode.VariableOperator_ID = tempPLCData(i, 7)
                tempNode.VariableValue1 = CInt((tempPLCData(i, 11) * 2 ^ 24) + (tempPLCData(i, 10) * 2 ^ 16) + (tempPLCData(i, 9) * 2 ^ 8) + tempPLCData(i, 8))
                tempNode.VariableValue2 = CInt((tempPLCData(i, 15) * 2 ^ 24) + (tempPLCData(i, 14) * 2 ^ 16) + (tempPLCData(i, 13) * 2 ^ 8) + tempPLCData(i, 12))
                ' Byte 5 indexes Str_CommRT directly.
                tempNode.LblTop.Text = Str_CommRT(tempNode.VariableNum)
                If tempNode.VariableOperator_ID = 5 Then
                    tempNode.LblBottom.Text = CStr(tempNode.VariableValue1) + Str_Operator_C(tempNode.VariableOperator_ID) + CStr(tempNode.VariableValue2)
                Else
                    tempNode.LblBottom.Text = Str_Operator_C(tempNode.VariableOperator_ID) + CStr(tempNode.VariableValue1)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Flattens row by row: element (r, c) goes to r * columns + c, so in a 16-column array (2, 3)
    ''' lands at 35. Nums -1 takes every row, otherwise only the first Nums rows. Nums 0 gives an
    ''' empty array, and asking for more rows than exist throws IndexOutOfRangeException.
    ''' </summary>
    Public Function TwoToOneArray(ByVal Source As Byte(,), Optional ByVal Nums As Short = -1) As Byte()
        Dim i, j As Integer
        If Nums = -1 Then
            Dim intArray(Source.Length - 1) As Byte
            For i = 0 To Source.GetLength(0) - 1
                For j = 0 To Source.GetLength(1) - 1
                    intArray(i * Source.GetLength(1) + j) = Source(i, j)
                Next
            Next
            Return intArray
        Else
            Dim intArray(Nums * Source.GetLength(1) - 1) As Byte
            For i = 0 To Nums - 1
                For j = 0 To Source.GetLength(1) - 1
                    intArray(i * Source.GetLength(1) + j) = Source(i, j)
                Next
            Next
            Return intArray
        End If
    End Function


    ''' <summary>
    ''' Gives the unit text that RestoreNode appends to instrument values, and unlisted instruments
    ''' have none. The two power-condition cases depend on configuration entries 0 and 43: 1 gives
    ''' kW, 2 kvar, 3 kW/kVA, 4 ℃, and any other value an empty string.
    ''' </summary>
    Public Function GetUnit(ByVal InstrumentValue As Byte) As String
        Select Case InstrumentValue
            Case E_Instrument.电网A相电压, E_Instrument.电网B相电压, E_Instrument.电网C相电压, E_Instrument.电网AB线电压, E_Instrument.电网BC线电压, E_Instrument.电网CA线电压, E_Instrument.负载A相电压, E_Instrument.负载B相电压, E_Instrument.负载C相电压, E_Instrument.负载AB线电压, E_Instrument.负载BC线电压, E_Instrument.负载CA线电压
                Return "V"
            Case E_Instrument.电网频率, E_Instrument.负载频率
                Return "Hz"
            Case E_Instrument.负载A相电流, E_Instrument.负载B相电流, E_Instrument.负载C相电流
                Return "A"
            Case E_Instrument.负载A相有功功率, E_Instrument.负载B相有功功率, E_Instrument.负载C相有功功率, E_Instrument.负载总有功功率
                Return "kW"
            Case E_Instrument.负载A相无功功率, E_Instrument.负载B相无功功率, E_Instrument.负载C相无功功率, E_Instrument.负载总无功功率
                Return "kvar"
            Case E_Instrument.负载A相视在功率, E_Instrument.负载B相视在功率, E_Instrument.负载C相视在功率, E_Instrument.负载总视在功率
                Return "kVA"
            Case E_Instrument.电池电压
                Return "V"
            Case E_Instrument.总容量百分比, E_Instrument.机组容量百分比, E_Instrument.总负载百分比, E_Instrument.机组负载百分比
                Return "%"
            Case E_Instrument.负载有功电能, E_Instrument.电能表有功电能, E_Instrument.电网有功电能
                Return "kWh"
            Case E_Instrument.负载无功电能, E_Instrument.电能表无功电能, E_Instrument.电网无功电能
                Return "kvarh"
            Case E_Instrument.负载视在电能, E_Instrument.电能表视在电能, E_Instrument.电网视在电能
                Return "kVAh"
            Case E_Instrument.时间
                Return "h"
            Case E_Instrument.步长
                Return ""
            Case E_Instrument.电网Aph有功功率, E_Instrument.电网Bph有功功率, E_Instrument.电网Cph有功功率, E_Instrument.电网总有功功率
                Return "kW"
            Case E_Instrument.电网功率条件
                If Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 1 Then
                    Return "kW"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 2 Then
                    Return "kvar"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 3 Then
                    Return "kW/kVA"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(0).IndataValue = 4 Then
                    Return "℃"
                Else
                    Return ""
                End If
            Case E_Instrument.机组功率条件
                If Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 1 Then
                    Return "kW"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 2 Then
                    Return "kvar"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 3 Then
                    Return "kW/kVA"
                ElseIf Define_HPM6.BigConfig_1650.ConfigList(43).IndataValue = 4 Then
                    Return "℃"
                Else
                    Return ""
                End If
            Case E_Instrument.油压, E_Instrument.水温
                Return ""
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Turns a bit mask into a comma-separated list: each set bit n adds Str(n), so 5 (bits 0 and
    ''' 2) gives Str(0),Str(2). Zero returns the not-used text for the language. Bits beyond the
    ''' table's length are ignored, and callers pass the tables in the order Chinese, English,
    ''' Traditional.
    ''' </summary>
    Private Function GetDisplayStr(ByVal value As UInteger, ByVal Str_C() As String, ByVal Str_E() As String, ByVal Str_TW() As String) As String
        Dim i As Integer
        Dim Str() As String
        If Language = _Language.简体中文 Then
            If value = 0 Then Return "未使用"
            Str = Str_C
        ElseIf Language = _Language.繁体中文 Then
            If value = 0 Then Return "未使用"
            Str = Str_TW
        Else
            If value = 0 Then Return "No Used"
            Str = Str_E
        End If
        GetDisplayStr = ""
        For i = 0 To Str.Length - 1 Step 1
            ' >> binds tighter than And in Visual Basic, so this tests bit i of value.
            If (value >> i And 1) = 1 Then
                GetDisplayStr = CStr(IIf(GetDisplayStr = "", "", GetDisplayStr + ",") & Str(i))
            End If
        Next
    End Function

    ''' <summary>
    ''' The parameters run Simplified Chinese, English, Traditional Chinese. English is returned for
    ''' any language other than the two Chinese ones.
    ''' </summary>
    Private Function GetLanStr(ByVal Str_C As String, ByVal Str_E As String, ByVal Str_TW As String) As String
        If Language = _Language.简体中文 Then
            Return Str_C
        ElseIf Language = _Language.繁体中文 Then
            Return Str_TW
        Else
            Return Str_E
        End If
    End Function
End Module
