' Moves the PLC program between the editor's buffers and the controller, and turns stored 16-byte
' condition rows back into labelled display nodes. WritePLCData packs the count, timers, counters
' and assignments into one image padded to 32 bytes, then sends the real-time communication rows
' and the logic rows, with command writes of 0 and 1 at the count address before the data and 2
' after it. ReadPLCData reads the same areas as registers counted from 20000 and unpacks them low
' byte first into the same buffers. A byte address on the write side maps to register 20000 plus
' half its offset from PLC_Addr_PLCCount. RestoreNode, GetUnit, GetDisplayStr and GetLanStr build
' the node labels in the current language.
Imports NorleNix
Imports NorleNix.Common

Module Mod_PLCReadWrite
    '控制软件
    Public Const PLC_Addr_PLCCount As UInt32 = &H8180000UI

    '计时器
    Public Const PLC_Addr_Timer As UInt32 = &H8180002UI

    '计数器
    Public Const PLC_Addr_Counter As UInt32 = &H8180066UI

    '赋值
    Public Const PLC_Addr_Function As UInt32 = &H818008EUI

    '周期定时器
    Public Const PLC_Addr_CycleTimer As UInt32 = &H8180156UI

    '事件
    Public Const PLC_Addr_CommRT As UInt32 = &H81801A6UI

    '自定义
    Public Const PLC_Addr_CustomDis As UInt32 = &H818035EUI

    '逻辑
    Public Const PLC_Addr_LogicV11 As UInt32 = &H8180156UI

    ''' <summary>
    ''' Base register for every read in ReadPLCData. A byte address constant maps to register 20000
    ''' + (address - PLC_Addr_PLCCount) \ 2, e.g. PLC_Addr_Timer (offset 2) is register 20001.
    ''' </summary>
    Public Const PLC_Addr_ReadDataV11 As UInt16 = 20000

    '控制软件数据
    ' PLC_Count, the logic rows and the timer, counter and assignment data are the PLC editor's
    ' (HPM6's Mod_PLCReadWrite and Mod_PLC_Page), so the PLC edited is the one saved and written.
    Public PLC_CycleTimer_Data(79) As Byte
    ''' <summary>The real-time communication rows: the editor's buffer, saved with its PLC.</summary>
    Public ReadOnly Property PLC_CommRT_Data As Byte()
        Get
            ' The property returns the editor module's array object itself. Element writes through
            ' it, as in ReadPLCData, change the editor's buffer, and its Length sets the size of
            ' the real-time communication transfer in both directions.
            Return Global.HPM6.Mod_PLCReadWrite.PLC_CommRT_Data
        End Get
    End Property
    Public PLC_CustomDis_Data(1679) As Byte

    '调试信息
    Public Const PLC_Addr_DebugData As UInt16 = 6100
    ''' <summary>
    ''' The upper bound is inclusive, so this holds 143 registers.
    ''' </summary>
    Public PLC_Debug_Data(142) As UInt16

    ''' <summary>
    ''' Inclusive bounds: 40 flag, 20 counter, 20 timer and 40 variable entries.
    ''' </summary>
    Public PLC_Debug_Use_Flag(39) As Boolean
    Public PLC_Debug_Use_Counter(19) As Boolean
    Public PLC_Debug_Use_Timer(19) As Boolean
    Public PLC_Debug_Use_Variable(39) As Boolean

    ''' <summary>
    ''' 20 cycle-timer and 80 real-time communication entries.
    ''' </summary>
    Public PLC_Debug_Use_CycleTimer(19) As Boolean
    Public PLC_Debug_Use_CommRT(79) As Boolean

    ''' <summary>
    ''' Scratch byte buffer shared by both conversions in ReadPLCData. Each ReDim replaces it, so
    ''' after a read with logic it holds the logic rows.
    ''' </summary>
    Private tempPLCData() As Byte

    ''' <summary>
    ''' Empties the editor's PLC (HPM6's InitPLC, page names, no program opened); ReDim without
    ''' Preserve reallocates the other buffers filled with zeros. The debug arrays are not reset.
    ''' </summary>
    Public Sub InitPLC()
        Global.HPM6.Mod_PLCReadWrite.InitPLC()
        Clear_PLC_Page_TabName_List()
        OpenNewPlcFlag = False
        ReDim PLC_CycleTimer_Data(79)
        ReDim PLC_CustomDis_Data(1679)
    End Sub

    ''' <summary>
    ''' Writes the count, timers, counters and assignments, the real-time communication rows, then
    ''' the logic blocks. Returns True only
    ''' if every transfer succeeds, and each failed transfer sets WorkNum to 0.
    ''' </summary>
    Public Function WritePLCData() As Boolean
        ' Starting at False means every early Return and the Catch report failure without setting
        ' the result again.
        WritePLCData = False

        Try
            ' The last two ReadWriteData arguments step 10→15, 15→20, 20→90 and 90→95 between this
            ' value and the 100 set at the end.
            Common.ProgressBar.Value = 10

            ' Command value 0 at the count address comes first, then 1, and the data transfers
            ' only start after both have succeeded.
            If ReadWriteData(0, 9, PLC_Addr_PLCCount, 0, Nothing, 10, 15) = False Then
                WorkNum = 0 'Send Data Error
                Return WritePLCData
            End If

            DelayTime(10)   '延时10ms

            If ReadWriteData(0, 9, PLC_Addr_PLCCount, 1, Nothing, 15, 20) = False Then
                WorkNum = 0 'Send Data Error
                Return WritePLCData
            End If

            ' A wait of 250 ms separates the two command writes from the first data write.
            DelayTime(250)

            ' PLC_Count must be recomputed here because it fills the first two bytes of the image
            ' and decides below whether any logic is written.
            CalePLCCount()  ' the rows of the editor's pages
            Dim tempBytes() As Byte = New Byte(1) {0, 0}    'PLC Condition Count
            ' The count is stored low byte first, e.g. 300 = &H012C gives {&H2C, &H01}.
            tempBytes(0) = CByte(PLC_Count And &HFF)
            tempBytes(1) = CByte(PLC_Count >> 8)

            ' The image is the 2-byte count, then the first 100 timer, 40 counter and 240 assignment
            ' bytes of the editor's buffers, which matches the +2, +&H66 and +&H8E offsets of the address constants. The upper
            ' bound is inclusive, so the array holds 383 bytes and the last one stays zero.
            Dim tempPLC_Data(2 + 100 + 40 + 240) As Byte    '计数器 + 计时器 + 赋值
            Array.Copy(tempBytes, 0, tempPLC_Data, 0, tempBytes.Length)
            ' Each editor buffer must hold at least the copied length, or Array.Copy throws and
            ' the Catch reports failure.
            Array.Copy(PLC_Timer_Data, 0, tempPLC_Data, tempBytes.Length, 100)
            Array.Copy(PLC_Counter_Data, 0, tempPLC_Data, tempBytes.Length + 100, 40)
            Array.Copy(PLC_Function_Data, 0, tempPLC_Data, tempBytes.Length + 100 + 40, 240)

            '扩大到32的倍数
            Dim WriteData((tempPLC_Data.Length + 32 - (tempPLC_Data.Length Mod 32)) - 1) As Byte
            ' WriteData is the image rounded up to the next multiple of 32: 383 Mod 32 = 31, so
            ' 383 + 32 - 31 = 384 bytes. A length already on a multiple, such as 64, still gains a
            ' full 32 (96). The loop copies the image and the tail stays zero.
            For i As Integer = 0 To tempPLC_Data.Length - 1
                WriteData(i) = tempPLC_Data(i)
            Next

            If ReadWriteData(0, 10, PLC_Addr_PLCCount, CUShort(WriteData.Length), WriteData, 20, 90) = False Then
                WorkNum = 0 'Send Data Error
                Return WritePLCData
            End If

            ' The real-time communication rows at their own address.
            If ReadWriteData(0, 10, PLC_Addr_CommRT, CUShort(PLC_CommRT_Data.Length), PLC_CommRT_Data) = False Then
                ' These rows are sent at their own length, without the 32-byte padding and without
                ' the progress arguments.
                WorkNum = 0 'Send Data Error
                Return WritePLCData
            End If

            ' With a count of 0 no logic transfer is made, and the final command below follows
            ' straight after the real-time communication rows.
            If PLC_Count > 0 Then   '包含逻辑
                ' The rows of every page, each page ending in its split row, then the end row.
                Dim PLC_Logic_Data_Temp() As Byte = GetSavePLCLogicData()
                ' Same rounding as the image: 3 blocks of 16 bytes = 48, 48 Mod 32 = 16, so 64
                ' bytes are sent.
                Dim WriteData_Logic((PLC_Logic_Data_Temp.Length + 32 - (PLC_Logic_Data_Temp.Length Mod 32)) - 1) As Byte

                For i As Integer = 0 To PLC_Logic_Data_Temp.Length - 1
                    WriteData_Logic(i) = PLC_Logic_Data_Temp(i)
                Next
                ' &H81803C0 is byte offset &H3C0 = 960 from the count address, i.e. register 20000
                ' + 480, where ReadPLCData reads the logic.
                If ReadWriteData(0, 10, &H81803C0UI, CUShort(WriteData_Logic.Length), WriteData_Logic, 90, 95) = False Then
                    WorkNum = 0 'Send Data Error
                    Return WritePLCData
                End If
            End If

            ' Command value 2 is sent only after every data block has gone through. Any earlier
            ' failure returns before it.
            If ReadWriteData(0, 9, PLC_Addr_PLCCount, 2) = False Then
                WorkNum = 0 'Send Data Error
                Return WritePLCData
            End If

            WritePLCData = True

            Common.ProgressBar.Value = 100
        Catch ex As Exception
            ' Any exception thrown in the Try, including an Array.Copy or index error while
            ' packing, ends here with WorkNum = 0 and a False result.
            WorkNum = 0 'Send Data Error
            Debug.Print(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Reads the block count, the timer, counter and assignment area, the real-time communication
    ''' rows, then the logic blocks, into
    ''' the module buffers. Returns False on a failed read or a count above 800, and the buffers may
    ''' already be partly updated by then.
    ''' </summary>
    Public Function ReadPLCData() As Boolean
        ' The list box on the PLC form's default instance is emptied before anything is read, so
        ' it stays empty when the read fails.
        Frm_PLC.DefaultInstance.ListBox2.Items.Clear()

        Dim tempPLCAddr As UInt16 = PLC_Addr_ReadDataV11
        If ReadWriteData(ModAddr, 3, tempPLCAddr, 1, Nothing) = False Then
            WorkNum = 0 '"Read Data Error";
            Return False
        End If

        ' The first register holds the block count. The 800 ceiling checked next is the
        ' controller's, and that early return leaves WorkNum unchanged.
        PLC_Count = InData(0)

        '最大支持800组逻辑
        If PLC_Count > 800 Then Return False

        Dim ReadCount As Short = -1
        Dim ReadStart As Short = -1
        ' With ten blocks or fewer, both extra arguments stay -1 for the condition read.
        If PLC_Count > 10 Then   '首次读取10组
            ReadCount = 40  '300/2+190/2
            ReadStart = 90
        End If

        '读取条件信息
        If ReadWriteData(ModAddr, 3, tempPLCAddr + 1, 190, Nothing, ReadCount, ReadStart) = False Then
            ' The 190 registers read from 20001 are 380 bytes, the same timer, counter and
            ' assignment layout as the write image after its 2-byte count.
            WorkNum = 0 '"Read Data Error";
            Return False
        End If

        Dim i As Integer

        '转换首组条件信息
        ReDim tempPLCData(InData.Length * 2 - 1)
        ' Two bytes per register, low byte first: register 20001 = &H1234 gives bytes &H34, &H12.
        ' The buffer size follows InData.Length, and the loops below index up to byte 379.
        For i = 0 To InData.Length - 1
            tempPLCData(i * 2) = InData(i) And &HFF
            tempPLCData(i * 2 + 1) = InData(i) >> 8
        Next

        '首组信息
        For i = 0 To 99     '计时器
            ' Bytes 0-99 go to timers, 100-139 to counters and 140-379 to assignments. The timer,
            ' counter and assignment buffers are overwritten here, before the later reads can
            ' fail.
            PLC_Timer_Data(i) = tempPLCData(i)
        Next

        '计数器
        For i = 100 To 139
            PLC_Counter_Data(i - 100) = tempPLCData(i)
        Next

        '赋值
        For i = 140 To 379
            PLC_Function_Data(i - 140) = tempPLCData(i)
        Next

        '实时通讯: its registers from (PLC_Addr_CommRT - PLC_Addr_PLCCount) / 2, low byte first
        If ReadWriteData(ModAddr, 3, tempPLCAddr + (PLC_Addr_CommRT - PLC_Addr_PLCCount) \ 2, CUShort(PLC_CommRT_Data.Length \ 2), Nothing) = False Then
            WorkNum = 0 '"Read Data Error";
            Return False
        End If
        ' The register comes from (&H1A6 = 422) \ 2 = 211, i.e. 20211. Byte i comes from register
        ' i \ 2, and odd i takes the high byte: i = 5 is InData(2) >> 8.
        For i = 0 To PLC_CommRT_Data.Length - 1
            PLC_CommRT_Data(i) = (InData(i \ 2) >> (8 * (i Mod 2))) And &HFF
        Next

        ' With no logic blocks the read ends here and the editor's pages keep whatever rows they
        ' held before.
        If PLC_Count = 0 Then  '未设置逻辑
            ' The real-time communication rows have already been stored by this point.
            Return True
        End If

        '读取所有逻辑块
        If ReadWriteData(ModAddr, 3, tempPLCAddr + 480, CUShort(PLC_Count * 8), Nothing, 90, 100) = False Then
            ' Each block is 8 registers: 10 blocks read 80 registers (160 bytes), and the 800
            ' ceiling gives at most 6400, which fits CUShort.
            WorkNum = 0 '"Read Data Error";
            Return False
        End If

        '转换逻辑块信息
        ReDim tempPLCData(InData.Length * 2 - 1)
        ' Same low-byte-first unpacking, now of the logic rows. It replaces the condition bytes
        ' held in tempPLCData.
        For i = 0 To InData.Length - 1
            tempPLCData(i * 2) = InData(i) And &HFF
            tempPLCData(i * 2 + 1) = InData(i) >> 8
        Next

        ' 8 registers (16 bytes) a block: the editor's pages, split at each page's split row.
        SetPLC_Page_DataList(tempPLCData)

        Return True
    End Function

    ''' <summary>
    ''' Fills a leaf node from row i of a byte table whose rows are laid out as: byte 4 = condition
    ''' type, bytes 5-6 = source or index, byte 7 = operator, bytes 8-11 and 12-15 = two
    ''' little-endian 32-bit values. Only the fields of the matching type are set, and a type
    ''' outside 0-14 leaves just NodeType and NodeConditionType.
    ''' </summary>
    Private Sub RestoreNode(ByRef tempNode As PLC_Condition_Node, ByVal i As Integer, ByVal tempPLCData(,) As Byte)
        tempNode.NodeType = Enum_NodeType.Leaf
        tempNode.NodeConditionType = tempPLCData(i, 4)

        Select Case tempPLCData(i, 4)  '条件类型
            Case 0  '参数/模拟输入
                ' Little-endian source number: byte 5 = &HF4, byte 6 = &H01 gives 500. Values from
                ' 500 up index the output list at Source - 500 (here 0); lower values index the
                ' alarm output list directly.
                tempNode.Source = tempPLCData(i, 6) * 256 + tempPLCData(i, 5)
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
            Case 1  '计数器
                ' Counter and timer indexes are stored zero-based, and the label shows them
                ' one-based, so index 0 reads as number 1.
                tempNode.Counter = tempPLCData(i, 5)
                tempNode.LblTop.Text = GetLanStr("计数器 ", "Counter# ", "計數器 ") & (tempNode.Counter + 1)
            Case 2  '计时器
                tempNode.Timer = tempPLCData(i, 5)
                tempNode.LblTop.Text = GetLanStr("定时器 ", "Timer# ", "定時器 ") & (tempNode.Timer + 1)
            Case 3  '仪表
                tempNode.Instrument = tempPLCData(i, 5)
                tempNode.InstrumentOperator_ID = tempPLCData(i, 7)

                ' The ^ operator works in Double, so each byte is scaled and summed as a Double:
                ' bytes 8-11 = &H10, &H27, 0, 0 give 10000.
                tempNode.Operator_Value1 = tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8)
                tempNode.Operator_Value2 = tempPLCData(i, 15) * 2 ^ 24 + tempPLCData(i, 14) * 2 ^ 16 + tempPLCData(i, 13) * 2 ^ 8 + tempPLCData(i, 12)

                tempNode.LblTop.Text = GetLanString(tempNode.Instrument, Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E) 'Instrument

                Dim Unit As String = GetUnit(tempNode.Instrument)   '获取单位

                ' Operator 5 shows both values as "value1 operator value2". Every other operator
                ' shows the operator followed by value1 only.
                If tempNode.InstrumentOperator_ID = 5 Then
                    Select Case tempNode.Instrument
                        Case 35  '相角
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") & Unit & Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 10, "0.0") & Unit
                        Case 6, 13 '频率
                            ' Frequency is stored in hundredths: 5000 shows as "50.00" with unit
                            ' "Hz".
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 100, "0.00") & Unit & Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 100, "0.00") & Unit
                        Case 30, 31, 32, 33 '相位相关参数
                            ' These items are stored in thousandths: 950 shows as "0.950".
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 1000, "0.000") & Unit & Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 1000, "0.000") & Unit
                        Case 14, 15, 16, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 36, 37, 41, 42, 43, 44, 45, 46, 47, 50, 51, 52, 54, 55, 56, 57, 58
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") & Unit & Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 10, "0.0") & Unit
                        Case 63
                            ' Item 63 is scaled by the setting in configuration entry 0: values 1
                            ' or 2 divide by 10, and any other value shows the raw number. Item 64
                            ' does the same with entry 43.
                            If Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 1 Or Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 2 Then
                                tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") & Unit & Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 10, "0.0") & Unit
                            ElseIf Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 3 Or Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 4 Then
                                tempNode.LblBottom.Text = tempNode.Operator_Value1 & Unit & Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value2 & Unit
                            Else
                                tempNode.LblBottom.Text = tempNode.Operator_Value1 & Unit & Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value2 & Unit
                            End If
                        Case 64
                            If Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 1 Or Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 2 Then
                                tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") & Unit & Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 10, "0.0") & Unit
                            ElseIf Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 3 Or Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 4 Then
                                tempNode.LblBottom.Text = tempNode.Operator_Value1 & Unit & Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value2 & Unit
                            Else
                                tempNode.LblBottom.Text = tempNode.Operator_Value1 & Unit & Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value2 & Unit
                            End If
                        Case Else
                            tempNode.LblBottom.Text = tempNode.Operator_Value1 & Unit & Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value2 & Unit
                    End Select
                Else
                    ' Single-value form of the same scaling rules as the two-value branch above.
                    Select Case tempNode.Instrument
                        Case 35  '相角
                            tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 10, "0.0") & Unit
                        Case 6, 13 '频率
                            tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 100, "0.00") & Unit
                        Case 30, 31, 32, 33 '相位相关参数
                            tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 1000, "0.000") & Unit
                        Case 14, 15, 16, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 36, 37, 41, 42, 43, 44, 45, 46, 47, 50, 51, 52, 54, 55, 56, 57, 58
                            tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 10, "0.0") & Unit
                        Case 63
                            If Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 1 Or Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 2 Then
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 10, "0.0") & Unit
                            ElseIf Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 3 Or Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 4 Then
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value1 & Unit
                            Else
                                ' The unit is left out here, but GetUnit returns "" for item 63
                                ' when the setting is not 1-4, so the text comes out the same.
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value1
                            End If
                        Case 64
                            If Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 1 Or Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 2 Then
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 10, "0.0") & Unit
                            ElseIf Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 3 Or Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 4 Then
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value1 & Unit
                            Else
                                tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value1
                            End If
                        Case Else
                            tempNode.LblBottom.Text = Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value1 & Unit
                    End Select
                End If
            Case 4  '自定义变量
                tempNode.VariableNum = tempPLCData(i, 5)
                tempNode.VariableOperator_ID = tempPLCData(i, 7)

                ' Custom variables use the same byte layout as the instrument rows: variable
                ' number in byte 5, operator in 7, values in 8-11 and 12-15.
                tempNode.VariableValue1 = tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8)
                tempNode.VariableValue2 = tempPLCData(i, 15) * 2 ^ 24 + tempPLCData(i, 14) * 2 ^ 16 + tempPLCData(i, 13) * 2 ^ 8 + tempPLCData(i, 12)

                tempNode.LblTop.Text = "X" & (tempNode.VariableNum + 1)

                If tempNode.VariableOperator_ID = 5 Then
                    tempNode.LblBottom.Text = tempNode.VariableValue1 & Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue2
                Else
                    tempNode.LblBottom.Text = Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue1
                End If
            Case 5  '一天内时间
                ' High byte = hours, low byte = minutes: byte 8 = 30 and byte 9 = 7 give StartTime
                ' = 7 * 256 + 30 = 1822, shown as "07:30".
                tempNode.StartTime = tempPLCData(i, 9) * 256 + tempPLCData(i, 8)
                tempNode.EndTime = tempPLCData(i, 11) * 256 + tempPLCData(i, 10)

                tempNode.LblTop.Text = Format(tempNode.StartTime >> 8, "00") & ":" & Format(tempNode.StartTime And &HFF, "00") & "->" & Format(tempNode.EndTime >> 8, "00") & ":" & Format(tempNode.EndTime And &HFF, "00")
            Case 6  '一周内日期
                ' Weekday, day-of-month, week-in-month, month and button rows are bitmasks, which
                ' GetDisplayStr turns into comma-joined names.
                tempNode.DayOfWeek = tempPLCData(i, 8)
                tempNode.LblTop.Text = GetDisplayStr(tempNode.DayOfWeek, Str_Week_C, Str_Week_E, Str_Week_TW)
            Case 7  '一月内时间
                tempNode.DayOfMonth = tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8)

                tempNode.LblTop.Text = GetDisplayStr(tempNode.DayOfMonth, Str_Day_C, Str_Day_E, Str_Day_TW)
            Case 8  '一月内时段
                tempNode.WeekInMonth = tempPLCData(i, 8)
                tempNode.LblTop.Text = GetDisplayStr(tempNode.WeekInMonth, Str_WeekInMonth_C, Str_WeekInMonth_E, Str_WeekInMonth_TW)
            Case 9
                tempNode.Month = tempPLCData(i, 9) * 256 + tempPLCData(i, 8)

                tempNode.LblTop.Text = GetDisplayStr(tempNode.Month, Str_Month_C, Str_Month_E, Str_Month_TW)
            Case 10 '年
                ' The label is "20" followed by the stored byte as written, with no zero padding.
                tempNode.Year = tempPLCData(i, 8)

                tempNode.LblTop.Text = "20" & tempNode.Year
            Case 11 '面板按键
                tempNode.Buttons = tempPLCData(i, 9) * 256 + tempPLCData(i, 8)

                tempNode.LblTop.Text = GetDisplayStr(tempNode.Buttons, Str_Button_20_C, Str_Button_20_E, Str_Button_20_TW)
            Case 12 '参数设置
                ' Parameter rows take a 16-bit address from bytes 5-6, shown as "P" plus that
                ' address, and share the variable fields for operator and values.
                tempNode.Parameter_Address = tempPLCData(i, 6) * 256 + tempPLCData(i, 5)
                tempNode.VariableOperator_ID = tempPLCData(i, 7)

                tempNode.VariableValue1 = tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8)
                tempNode.VariableValue2 = tempPLCData(i, 15) * 2 ^ 24 + tempPLCData(i, 14) * 2 ^ 16 + tempPLCData(i, 13) * 2 ^ 8 + tempPLCData(i, 12)

                tempNode.LblTop.Text = "P" & tempNode.Parameter_Address

                If tempNode.VariableOperator_ID = 5 Then
                    tempNode.LblBottom.Text = tempNode.VariableValue1 & Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue2
                Else
                    tempNode.LblBottom.Text = Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue1
                End If
            Case 13 '周期定时器
                tempNode.Timer = tempPLCData(i, 5)
                ' Cycle timers reuse the node's Timer field and differ from type 2 only in their
                ' label.
                tempNode.LblTop.Text = GetLanStr("周期定时器 ", "Timer# ", "周期定時器 ") & (tempNode.Timer + 1)
            Case 14 '通信请求
                tempNode.VariableNum = tempPLCData(i, 5)
                tempNode.VariableOperator_ID = tempPLCData(i, 7)

                tempNode.VariableValue1 = tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8)
                tempNode.VariableValue2 = tempPLCData(i, 15) * 2 ^ 24 + tempPLCData(i, 14) * 2 ^ 16 + tempPLCData(i, 13) * 2 ^ 8 + tempPLCData(i, 12)

                ' The communication index in byte 5 picks the row name from Str_CommRT, and the
                ' values follow the same single or range rule as variables.
                tempNode.LblTop.Text = Str_CommRT(tempNode.VariableNum)
                If tempNode.VariableOperator_ID = 5 Then
                    tempNode.LblBottom.Text = tempNode.VariableValue1 & Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue2
                Else
                    tempNode.LblBottom.Text = Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue1
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Flattens a 2D byte table row by row: with 16 columns, element (1, 2) lands at 1 * 16 + 2 =
    ''' 18. The default of -1 takes every row, and any other Nums takes the first Nums rows (0 gives
    ''' an empty array). A Nums above the row count throws IndexOutOfRangeException.
    ''' </summary>
    Public Function TwoToOneArray(ByVal Source(,) As Byte, Optional ByVal Nums As Short = -1) As Byte()
        If Nums = -1 Then
            Dim temp((Source.Length - 1)) As Byte
            For i As Integer = 0 To Source.GetLength(0) - 1
                For j As Integer = 0 To Source.GetLength(1) - 1
                    temp(i * Source.GetLength(1) + j) = Source(i, j)
                Next
            Next
            Return temp
        Else
            ' Nums rows of GetLength(1) bytes each, e.g. 3 rows × 16 = 48 bytes.
            Dim temp((Nums * Source.GetLength(1)) - 1) As Byte
            For i As Integer = 0 To Nums - 1
                For j As Integer = 0 To Source.GetLength(1) - 1
                    temp(i * Source.GetLength(1) + j) = Source(i, j)
                Next
            Next
            Return temp
        End If
    End Function

    ''' <summary>
    ''' Maps an instrument index to the unit text appended to the node labels. Items 63 and 64 read
    ''' configuration entries 0 and 43, with values 1-4 choosing the unit and anything else giving
    ''' "". Unlisted indexes also give "".
    ''' </summary>
    Public Function GetUnit(ByVal InstrumentValue As Byte) As String
        Select Case InstrumentValue
            Case 0, 1, 2, 3, 4, 5, 7, 8, 9, 10, 11, 12
                Return "V"  '电压
            Case 6, 13
                Return "Hz" '频率
            Case 14, 15, 16
                Return "A"  '电流
            Case 18, 19, 20, 21
                Return "kW" '有功功率
            Case 22, 23, 24, 25
                Return "kvar"   '无功功率
            Case 26, 27, 28, 29
                Return "kVA"        '视在功率
            Case 35
                Return "V"         '相角
            Case 36, 37, 54, 55
                Return "%"         '功率因数
            Case 41, 44, 56
                Return "kWh"       '有功电度
            Case 42, 45, 57
                Return "kvarh"     '无功电度
            Case 43, 46, 58
                Return "kVAh"      '视在电度
            Case 47
                Return "h"         '运行时间
            Case 48
                Return ""       '步数
            Case 50, 51, 52, 53
                Return "kW"         '保护功率
            Case 63
                ' This is the same configuration entry that RestoreNode reads to choose the
                ' scaling for item 63.
                If Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 1 Then
                    Return "kW"        '直流热保护值
                ElseIf Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 2 Then
                    Return "kvar"       '直流热保护值
                ElseIf Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 3 Then
                    Return "kW/kVA"    '直流热保护值
                ElseIf Define_HPM6_PPU.BigConfig_1650.ConfigList(0).IndataValue = 4 Then
                    Return "℃"      '直流热保护值
                Else
                    Return ""       '直流热保护值
                End If
            Case 64
                If Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 1 Then
                    Return "kW"        '直流热保护值
                ElseIf Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 2 Then
                    Return "kvar"       '直流热保护值
                ElseIf Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 3 Then
                    Return "kW/kVA"    '直流热保护值
                ElseIf Define_HPM6_PPU.BigConfig_1650.ConfigList(43).IndataValue = 4 Then
                    Return "℃"      '直流热保护值
                Else
                    Return ""       '直流热保护值
                End If
            Case 38, 39 '系统相序, 自动转速表
                Return ""
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Turns a bitmask into a comma-joined list of names: bit j selects entry j of the array for
    ''' the current language. A value of 0 returns the "not used" text, and bits above the array
    ''' length are ignored.
    ''' </summary>
    Private Function GetDisplayStr(ByVal value As UInt32, ByVal Str_C() As String, ByVal Str_E() As String, ByVal Str_TW() As String) As String
        Dim tempDisplayedStr() As String

        If Language = _Language.简体中文 Then
            If value = 0 Then Return "未使用"
            tempDisplayedStr = Str_C
        ElseIf Language = _Language.繁体中文 Then
            If value = 0 Then Return "未使用"
            tempDisplayedStr = Str_TW
        Else
            If value = 0 Then Return "No Used"
            tempDisplayedStr = Str_E
        End If

        GetDisplayStr = ""

        For j As Integer = 0 To tempDisplayedStr.Length - 1
            ' Example: value 5 has bits 0 and 2 set, giving "name0,name2". IIf puts no comma
            ' before the first name.
            If ((value >> j) And 1UL) = 1UL Then
                GetDisplayStr = IIf(GetDisplayStr = "", "", GetDisplayStr & ",") & tempDisplayedStr(j)
            End If
        Next
    End Function

    ''' <summary>
    ''' Simplified and Traditional Chinese get their own strings, and any other language setting
    ''' falls back to the English one.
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
