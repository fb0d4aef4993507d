' Moves a PLC program between the shared timer, counter, function and logic buffers and the
' controller. The public WritePLCData() sends each block through the private WritePLCData
' overload, which splits data into 52-byte function 10 frames over USB HID. The public
' ReadPLCData() has the private ReadPLCData overload fill tempPLCData with function 3 register
' reads, then slices that buffer. Both low-level routines set Com_Hold while busy, wait on
' Tmr_Rxd_Flag while pumping Application.DoEvents, and set ComData_Err to their result.
' RestoreNode turns one stored row into a PLC_Condition_Node and its label text, with help from
' GetUnit, GetDisplayStr and GetLanStr.
Imports HGM9X00GeneralPara
Imports Gauge
Imports System.Threading

Module Mod_PLCReadWrite

    ''' <summary>
    ''' Controller addresses laid end to end: the 2-byte count, 40 timer bytes from &amp;H8008002,
    ''' 40 counter bytes from &amp;H800802A, 600 function bytes from &amp;H8008052, then the logic
    ''' rows from &amp;H80082AA; each gap equals the length of the block before it.
    ''' </summary>
    Public Const PLC_Addr_PLCCount As UInt32 = &H8008000UI
    Public Const PLC_Addr_Timer As UInt32 = &H8008002UI
    Public Const PLC_Addr_Counter As UInt32 = &H800802AUI
    Public Const PLC_Addr_Function As UInt32 = &H8008052UI
    Public Const PLC_Addr_Logic As UInt32 = &H80082AAUI
    ''' <summary>
    ''' Register address of the row count; the bulk read in ReadPLCData starts one register later at
    ''' &amp;H9C41 (40001), and its bytes come in the same order as the blocks written after the
    ''' count.
    ''' </summary>
    Public Const PLC_Addr_ReadData As UInt16 = 40000
    Public Const PLC_Addr_DebugData As UInt16 = 50000
    ''' <summary>
    ''' Receive buffer shared by both ReadPLCData routines: each call of the private one ReDims it
    ''' to ByteSum bytes, so it holds only the latest read, and the public one copies out of it
    ''' right after.
    ''' </summary>
    Private tempPLCData() As Byte

    ' PLC_Count, the logic rows and the timer, counter and function data are the PLC editor's
    ' (HPM6's Mod_PLCReadWrite and Mod_PLC_Page), so the PLC edited is the one written and read.

    Public PLC_Debug_Data(202) As UInt16
    Public PLC_Debug_Use_Flag(39) As Boolean
    Public PLC_Debug_Use_Counter(19) As Boolean
    Public PLC_Debug_Use_Timer(19) As Boolean
    Public PLC_Debug_Use_Variable(39) As Boolean


    ''' <summary>
    ''' Sends the whole program in a fixed order: two function 9 frames, the node count, timers,
    ''' counters, functions, the logic rows of the editor's pages, then a final function 9 frame.
    ''' Any failed step sets WorkNum to 0 and returns False; blocks already sent are not undone.
    ''' </summary>
    Public Function WritePLCData() As Boolean
        Dim SendBytes() As Byte
        Dim tempByte() As Byte
        ' The private overload adds 1 per frame up to 97, so the bar reaches 100 only at the end,
        ' after every block went through.
        FrmMain.ToolStripProgressBar1.Value = 0
        ' Function 9 frames carry no payload; DataLeng only fills their two length bytes, so the
        ' three control frames sent here differ just by 0, 1 and 2 in that field.
        If Not WritePLCData(Addr:=0, FunNum:=9, StartAddr:=PLC_Addr_PLCCount, DataLeng:=0) Then
            Define.WorkNum = 0
            Return False
        End If
        If Not WritePLCData(Addr:=0, FunNum:=9, StartAddr:=PLC_Addr_PLCCount, DataLeng:=1) Then
            Define.WorkNum = 0
            Return False
        End If
        Call Common.DelayTime(100)
        CalePLCCount()  ' the rows of the editor's pages
        ' The count goes low byte first, matching the decode in ReadPLCData: 300 rows are sent as
        ' 44, 1.
        ReDim tempByte(1)
        tempByte(0) = (PLC_Count And &HFF)
        tempByte(1) = (PLC_Count >> 8)
        If Not WritePLCData(Addr:=0, FunNum:=10, StartAddr:=PLC_Addr_PLCCount, DataLeng:=2, ByteDatas:=tempByte) Then
            Define.WorkNum = 0
            Return False
        End If
        '写入定时器数据 (the first 40 bytes of the editor's timers: the counters follow at +&H2A)
        If Not WritePLCData(Addr:=0, FunNum:=10, StartAddr:=PLC_Addr_Timer, DataLeng:=40, ByteDatas:=PLC_Timer_Data) Then
            Define.WorkNum = 0
            Return False
        End If
        '写入计数器数据
        If Not WritePLCData(Addr:=0, FunNum:=10, StartAddr:=PLC_Addr_Counter, DataLeng:=PLC_Counter_Data.Length, ByteDatas:=PLC_Counter_Data) Then
            Define.WorkNum = 0
            Return False
        End If
        ' With a 600-byte buffer, as ReadPLCData fills, this goes as eleven 52-byte frames and one
        ' of 28, each at the next address.
        If Not WritePLCData(Addr:=0, FunNum:=10, StartAddr:=PLC_Addr_Function, DataLeng:=PLC_Function_Data.Length, ByteDatas:=PLC_Function_Data) Then
            Define.WorkNum = 0
            Return False
        End If
        ' The rows of every page, each page ending in its split row, then the end row; with no
        ' nodes the logic block is skipped.
        If PLC_Count > 0 Then
            ' ReadPLCData brings back only PLC_Count * 16 bytes from this address, so the count
            ' sent above decides how much of this block is read later.
            SendBytes = GetSavePLCLogicData()
            If Not WritePLCData(Addr:=0, FunNum:=10, StartAddr:=PLC_Addr_Logic, DataLeng:=SendBytes.Length, ByteDatas:=SendBytes) Then
                Define.WorkNum = 0
                Return False
            End If
        End If
        '保存过程数据
        If Not WritePLCData(Addr:=0, FunNum:=9, StartAddr:=PLC_Addr_PLCCount, DataLeng:=2) Then
            Define.WorkNum = 0
            Return False
        End If

        FrmMain.ToolStripProgressBar1.Value = 100
        Return True
    End Function
    ''' <summary>
    ''' Reads the count from register 40000, refuses more than 800 rows, then reads the whole image
    ''' in one call and slices it: bytes 0-39 timers, 40-79 counters, 80-679 functions, 680 onward
    ''' the rows. For 10 rows that is 10 * 16 + 680 = 840 bytes, read as 420 registers.
    ''' </summary>
    Public Function ReadPLCData() As Boolean
        Dim intTmp As Integer
        Dim Point As UInt16
        FrmMain.ToolStripProgressBar1.Value = 0
        Frm_PLC.DefaultInstance.ListBox2.Items.Clear()
        ' ByteSum 2 is a single register; over USB the private overload replaces the address byte
        ' with its own sequence number.
        If Not ReadPLCData(NorleNix.Common.ModAddr, FunNum:=3, StartAddr:=PLC_Addr_ReadData, ByteSum:=2) Then
            Define.WorkNum = 0
            Return False
        End If

        PLC_Count = tempPLCData(0) + tempPLCData(1) * 256
        ' The controller holds at most 800 rows, so a larger count is refused before anything is
        ' copied.
        If PLC_Count > 800 Then
            ' PLC_Count already holds the refused value when False comes back here, and WorkNum is
            ' left as it was.
            Return False
        End If

        FrmMain.ToolStripProgressBar1.Value = 5

        If Not ReadPLCData(NorleNix.Common.ModAddr, FunNum:=3, StartAddr:=&H9C41, ByteSum:=(PLC_Count * 16 + 40 + 40 + 600)) Then
            Define.WorkNum = 0
            Return False
        End If

        For intTmp = 0 To 39
            PLC_Timer_Data(intTmp) = tempPLCData(intTmp)
        Next

        For intTmp = 40 To 79
            PLC_Counter_Data(intTmp - 40) = tempPLCData(intTmp)
        Next

        For intTmp = 80 To 679
            PLC_Function_Data(intTmp - 80) = tempPLCData(intTmp)
        Next

        ' With no nodes, the editor's pages are left as they were; else the rows become its
        ' pages, split at each page's split row.
        If PLC_Count = 0 Then Return True
        ' Rows is sized exactly PLC_Count * 16 and taken from offset 680, past the timer, counter
        ' and function bytes.
        Dim Rows(PLC_Count * 16 - 1) As Byte
        Array.Copy(tempPLCData, 680, Rows, 0, Rows.Length)
        SetPLC_Page_DataList(Rows)

        Return True
    End Function
    ''' <summary>
    ''' Fills tempNode from row i of a two-dimensional byte table: byte 4 is the condition type,
    ''' byte 5 (with byte 6 for inputs) an index, byte 7 an operator id, and bytes 8-15 hold values
    ''' stored low byte first. The node is always marked Leaf; LblTop, and for instrument and
    ''' variable conditions LblBottom, gets text from the _C, _TW or _E tables as
    ''' Define.InitValue(1) is 0, 2 or anything else. A type not listed below changes nothing beyond
    ''' NodeType and NodeConditionType.
    ''' </summary>
    Private Sub RestoreNode(ByRef tempNode As PLC_Condition_Node, ByVal i As Integer, ByVal tempPLCData(,) As Byte)
        Dim InsertIndex As Integer
        Dim ObjStr() As String
        tempNode.NodeType = Enum_NodeType.Leaf
        tempNode.NodeConditionType = tempPLCData(i, 4)

        Dim temp As Byte = tempPLCData(i, 4)

        Select Case temp
            Case Enum_NodeConditionType.DIN
                ' The input number is little-endian over bytes 5 and 6, so 3 and 1 give 259, and
                ' it indexes the Output_ name tables directly.
                tempNode.Source = tempPLCData(i, 6) * 256 + tempPLCData(i, 5)
                If Define.InitValue(1) = 0 Then
                    tempNode.LblTop.Text = Define.ConfigControl.Output_C(tempNode.Source)
                ElseIf Define.InitValue(1) = 2 Then
                    tempNode.LblTop.Text = Define.ConfigControl.Output_TW(tempNode.Source)
                Else
                    tempNode.LblTop.Text = Define.ConfigControl.Output_E(tempNode.Source)
                End If
            Case Enum_NodeConditionType.Counter
                tempNode.Counter = tempPLCData(i, 5)
                ' Labels count from 1 while the stored index counts from 0, so counter 0 shows as
                ' number 1; timers below work the same way.
                tempNode.LblTop.Text = GetLanStr("计数器 ", "Counter# ", "計數器 ") & tempNode.Counter + 1
            Case Enum_NodeConditionType.Timer
                tempNode.Timer = tempPLCData(i, 5)
                tempNode.LblTop.Text = GetLanStr("定时器 ", "Timer# ", "定時器 ") & tempNode.Timer + 1
            Case Enum_NodeConditionType.Instrument
                tempNode.Instrument = tempPLCData(i, 5)
                tempNode.InstrumentOperator_ID = tempPLCData(i, 7)
                ' Each value is built from four bytes, low byte first: bytes 8 to 11 of 10, 1, 0,
                ' 0 give 10 + 1 * 256 = 266.
                tempNode.Operator_Value1 = tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8)
                tempNode.Operator_Value2 = tempPLCData(i, 15) * 2 ^ 24 + tempPLCData(i, 14) * 2 ^ 16 + tempPLCData(i, 13) * 2 ^ 8 + tempPLCData(i, 12)

                ' The four model strings in the Case pick the Str_InstrumentBus_ tables; any other
                ' model uses Str_Instrument_.
                If Define.InitValue(1) = 0 Then
                    Select Case Define.InitValue(0)
                        Case "HGM9510", "HGM9520", "HGM9530", "HGM9540"
                            tempNode.LblTop.Text = PLC_Define.Str_InstrumentBus_C(tempNode.Instrument)
                        Case Else
                            tempNode.LblTop.Text = PLC_Define.Str_Instrument_C(tempNode.Instrument)
                    End Select
                ElseIf Define.InitValue(1) = 2 Then
                    Select Case Define.InitValue(0)
                        Case "HGM9510", "HGM9520", "HGM9530", "HGM9540"
                            tempNode.LblTop.Text = PLC_Define.Str_InstrumentBus_TW(tempNode.Instrument)
                        Case Else
                            tempNode.LblTop.Text = PLC_Define.Str_Instrument_TW(tempNode.Instrument)
                    End Select
                Else
                    Select Case Define.InitValue(0)
                        Case "HGM9510", "HGM9520", "HGM9530", "HGM9540"
                            tempNode.LblTop.Text = PLC_Define.Str_InstrumentBus_E(tempNode.Instrument)
                        Case Else
                            tempNode.LblTop.Text = PLC_Define.Str_Instrument_E(tempNode.Instrument)
                    End Select
                End If
                ' Both bounds get the same unit suffix from GetUnit.
                Dim tmpMeasString As String
                tmpMeasString = GetUnit(tempNode.Instrument)
                ' Operator 5 shows a range as Value1, operator text, Value2; every other operator
                ' shows the operator text then Value1 alone. The operator text comes from
                ' Str_Operator_C whatever the language.
                If tempNode.InstrumentOperator_ID = 5 Then
                    ' Stored values are fixed point: instruments 35, 46 and 14 to 29 divide by 10,
                    ' 30 to 33 by 100, 6 and 13 by 100 for the listed models else by 10, 53 and 54
                    ' by 10 for the listed models else raw, and all others raw. Instrument 20
                    ' holding 1234 shows 123.4kW.
                    Select Case tempNode.Instrument
                        Case 35, 46
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") & tmpMeasString & PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 10, "0.0") & tmpMeasString
                        Case 6, 13
                            Select Case Define.InitValue(0)
                                Case "HGM9510", "HGM9520", "HGM9530", "HGM9540"
                                    tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 100, "0.00") & tmpMeasString & PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 100, "0.00") & tmpMeasString
                                Case Else
                                    tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") & tmpMeasString & PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 10, "0.0") & tmpMeasString
                            End Select
                        Case 30 To 33
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 100, "0.00") & tmpMeasString & PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 100, "0.00") & tmpMeasString
                        Case 14 To 29
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") & tmpMeasString & PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 10, "0.0") & tmpMeasString
                        Case 53, 54
                            Select Case Define.InitValue(0)
                                Case "HGM9510", "HGM9520", "HGM9530", "HGM9540"
                                    tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") & tmpMeasString & PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 10, "0.0") & tmpMeasString
                                Case Else
                                    tempNode.LblBottom.Text = tempNode.Operator_Value1 & tmpMeasString & PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value2 & tmpMeasString
                            End Select
                        Case Else
                            tempNode.LblBottom.Text = tempNode.Operator_Value1 & tmpMeasString & PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value2 & tmpMeasString
                    End Select
                Else
                    ' Same per-instrument scaling as above, but only Value1 is shown.
                    Select Case tempNode.Instrument
                        Case 35, 46
                            tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 10, "0.0") & tmpMeasString
                        Case 6, 13
                            Select Case Define.InitValue(0)
                                Case "HGM9510", "HGM9520", "HGM9530", "HGM9540"
                                    tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 100, "0.00") & tmpMeasString
                                Case Else
                                    tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 10, "0.0") & tmpMeasString
                            End Select

                        Case 30 To 33
                            tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 100, "0.00") & tmpMeasString
                        Case 14 To 29
                            tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 10, "0.0") & tmpMeasString
                        Case 53, 54
                            Select Case Define.InitValue(0)
                                Case "HGM9510", "HGM9520", "HGM9530", "HGM9540"
                                    tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 10, "0.0") & tmpMeasString
                                Case Else
                                    tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value1 & tmpMeasString
                            End Select
                        Case Else
                            tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value1 & tmpMeasString
                    End Select
                End If
            Case Enum_NodeConditionType.MiddleVariable
                tempNode.VariableNum = tempPLCData(i, 5)
                tempNode.VariableOperator_ID = tempPLCData(i, 7)
                tempNode.VariableValue1 = tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8)
                tempNode.VariableValue2 = tempPLCData(i, 15) * 2 ^ 24 + tempPLCData(i, 14) * 2 ^ 16 + tempPLCData(i, 13) * 2 ^ 8 + tempPLCData(i, 12)
                ' Variable values are shown unscaled, and the label numbers from 1, so variable 0
                ' is X1.
                tempNode.LblTop.Text = "X" & tempNode.VariableNum + 1
                If tempNode.VariableOperator_ID = 5 Then
                    tempNode.LblBottom.Text = tempNode.VariableValue1 & PLC_Define.Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue2
                Else
                    tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue1
                End If
            Case Enum_NodeConditionType.Time
                ' Times hold the hour in the high byte and the minutes in the low byte: byte 8 =
                ' 30 and byte 9 = 7 give 1822, shown as 07:30.
                tempNode.StartTime = tempPLCData(i, 9) * 256 + tempPLCData(i, 8)
                tempNode.EndTime = tempPLCData(i, 11) * 256 + tempPLCData(i, 10)
                tempNode.LblTop.Text = Format(tempNode.StartTime >> 8, "00") & ":" & Format((tempNode.StartTime) And &HFF, "00") & "->" & Format(tempNode.EndTime >> 8, "00") & ":" & Format((tempNode.EndTime) And &HFF, "00")
            Case Enum_NodeConditionType.Week
                ' Week, day, week-in-month, month and button conditions are bit masks;
                ' GetDisplayStr names each set bit.
                tempNode.DayOfWeek = tempPLCData(i, 8)
                tempNode.LblTop.Text = GetDisplayStr(tempNode.DayOfWeek, PLC_Define.Str_Week_C, PLC_Define.Str_Week_E, PLC_Define.Str_Week_TW)
            Case Enum_NodeConditionType.Day
                ' DayOfMonth spans four bytes, so up to 32 day bits fit, one per table entry.
                tempNode.DayOfMonth = (tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8))
                tempNode.LblTop.Text = GetDisplayStr(tempNode.DayOfMonth, PLC_Define.Str_Day_C, PLC_Define.Str_Day_E, PLC_Define.Str_Day_TW)
            Case Enum_NodeConditionType.WeekInMonth
                tempNode.WeekInMonth = tempPLCData(i, 8)
                tempNode.LblTop.Text = GetDisplayStr(tempNode.WeekInMonth, PLC_Define.Str_WeekInMonth_C, PLC_Define.Str_WeekInMonth_E, PLC_Define.Str_WeekInMonth_TW)
            Case Enum_NodeConditionType.Month
                tempNode.Month = tempPLCData(i, 9) * 256 + tempPLCData(i, 8)
                tempNode.LblTop.Text = GetDisplayStr(tempNode.Month, PLC_Define.Str_Month_C, PLC_Define.Str_Month_E, PLC_Define.Str_Month_TW)
            Case Enum_NodeConditionType.Year
                tempNode.Year = tempPLCData(i, 8)
                ' The year byte is shown after a literal 20, so it is read as the last two digits.
                tempNode.LblTop.Text = "20" & tempNode.Year
            Case Enum_NodeConditionType.Buttons
                tempNode.Buttons = tempPLCData(i, 9) * 256 + tempPLCData(i, 8)
                ' One model string selects the Str_Button_10 tables; every other model uses
                ' Str_Button_20.
                If Define.InitValue(0) = "HGM9310MPU(CAN)" Then
                    tempNode.LblTop.Text = GetDisplayStr(tempNode.Buttons, PLC_Define.Str_Button_10_C, PLC_Define.Str_Button_10_E, PLC_Define.Str_Button_10_TW)
                Else
                    tempNode.LblTop.Text = GetDisplayStr(tempNode.Buttons, PLC_Define.Str_Button_20_C, PLC_Define.Str_Button_20_E, PLC_Define.Str_Button_20_TW)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Sends DataLeng bytes, or one control frame, over USB HID only: when USB_Com is False it
    ''' returns False at once. Each pass takes the next sequence number from YzCode as the address
    ''' byte, so the Addr argument is overwritten. Function 10 data goes in chunks of at most 52
    ''' bytes, each at StartAddr plus the bytes already sent, and each frame must be answered before
    ''' the next; one missing or wrong reply ends the call with False, with no retry.
    ''' </summary>
    Private Function WritePLCData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt64, ByVal DataLeng As UInt16, Optional ByVal ByteDatas() As Byte = Nothing) As Boolean
        Dim SendBytes(0) As Byte
        Dim bytLen As UInt16 = 0
        Dim LenNow As UInt16
        Dim i, Pnum, SendNum, AlreadySend, LenNow2, TotalLen As UInt16
        Dim RequestError As Byte = 3
        Dim ReadError As Byte = 3

        AlreadySend = 0
        LenNow2 = 0
        TotalLen = DataLeng
        Dim tmpSn As Integer
        If (NorleNix.Common.USB_Com = False) Then Exit Function
        On Error GoTo ErrHandle
        ' Com_Hold stays True until ErrHandle below, across the whole multi-frame exchange.
        NorleNix.Common.Com_Hold = True

        While True
            ' YzCode 255 wraps to 0 and is then bumped to 1, so the sequence byte runs 1 to 255
            ' and never sends 0.
            If (NorleNix.Common.YzCode = 255) Then NorleNix.Common.YzCode = 0
            NorleNix.Common.YzCode = NorleNix.Common.YzCode + 1
            Addr = NorleNix.Common.YzCode
            Pnum = 52
            If DataLeng > Pnum Then
                LenNow = Pnum
            Else
                LenNow = DataLeng
            End If

            If FrmMain.ToolStripProgressBar1.Value < 97 Then FrmMain.ToolStripProgressBar1.Value = FrmMain.ToolStripProgressBar1.Value + 1
            WritePLCData = False


            If NorleNix.Common.Com_Err = True Then GoTo ErrHandle

            ' Control frame, 10 bytes: sequence, 9, the 32-bit address high byte first, a 16-bit
            ' length high byte first, then the CRC low byte and high byte over bytes 0 to 7.
            If FunNum = 9 Then
                ReDim SendBytes(9)
                SendBytes(0) = Addr
                SendBytes(1) = FunNum
                SendBytes(2) = (StartAddr >> 24)
                SendBytes(3) = ((StartAddr >> 16) And &HFF)
                SendBytes(4) = ((StartAddr >> 8) And &HFF)
                SendBytes(5) = ((StartAddr) And &HFF)

                SendBytes(6) = (LenNow >> 8)
                SendBytes(7) = ((LenNow) And &HFF)

                ' Calc_CRC accumulates into CRCH and CRCL, so both are preset to 255 before each
                ' frame.
                NorleNix.Common.CRCH = 255
                NorleNix.Common.CRCL = 255
                For i = 0 To 7
                    Common.Calc_CRC((SendBytes(i)))
                Next
                SendBytes(8) = NorleNix.Common.CRCL
                SendBytes(9) = NorleNix.Common.CRCH
            ElseIf FunNum = 10 Then
                ' An empty block sends nothing and counts as success.
                If LenNow = 0 Then Return True
                ' Data frame, 9 + LenNow bytes: sequence, 10, this chunk's address high byte
                ' first, one length byte, the data, then the CRC low and high. The second chunk of
                ' the function block goes to &H8008052 + 52 = &H8008086, bytes 08 00 80 86.
                ReDim SendBytes(7 + LenNow + 1)
                SendBytes(0) = Addr
                SendBytes(1) = FunNum
                SendBytes(2) = (StartAddr + LenNow2) >> 24
                SendBytes(3) = ((StartAddr + LenNow2) >> 16) And &HFF
                SendBytes(4) = ((StartAddr + LenNow2) >> 8) And &HFF
                SendBytes(5) = ((StartAddr + LenNow2)) And &HFF

                SendBytes(6) = LenNow
                ' Data is taken from ByteDatas at LenNow2, the bytes already sent, so ByteDatas
                ' must hold all of the original DataLeng bytes.
                For i = 0 To LenNow - 1
                    SendBytes(7 + i) = ByteDatas(i + LenNow2)
                Next
                NorleNix.Common.CRCH = 255
                NorleNix.Common.CRCL = 255
                For i = 0 To 6 + LenNow
                    Common.Calc_CRC(SendBytes(i))
                Next
                SendBytes(7 + LenNow) = NorleNix.Common.CRCL
                SendBytes(8 + LenNow) = NorleNix.Common.CRCH
            End If

            If NorleNix.Common.USB_Com = True Then
                If USB_HID_4000N.WriteReport(SendBytes) = 0 Then
                    GoTo ErrHandle
                End If
            End If

            ' The reply buffer is sized like the request: 10 bytes for function 9 and 9 + LenNow
            ' for function 10.
            ReDim SendBytes(9)
            If FunNum = 10 Then ReDim SendBytes(7 + LenNow + 1)
            NorleNix.Common.Tmr_Rxd_Flag = False

            ' Waits until ReadReport returns a report or Tmr_Rxd_Flag turns True; DoEvents keeps
            ' the form and its timers running during the wait.
            Common.Tmr_Rxd.Interval = 300
            Common.Tmr_Rxd.Enabled = True
            Dim GotReply As Boolean = False
            While NorleNix.Common.Tmr_Rxd_Flag = False
                If USB_HID_4000N.ReadReport(SendBytes) = True Then
                    GotReply = True
                    Exit While
                End If
                If NorleNix.Common.Tmr_Rxd_Flag = True Then Exit While
                Application.DoEvents()
            End While
            Common.Tmr_Rxd.Enabled = False
            ' Only byte 1 of the reply is checked; it must echo the function number.
            If Not GotReply OrElse SendBytes(1) <> FunNum Then GoTo ErrHandle
            ' Advances by 52: a 600-byte block goes at offsets 0, 52, up to 572, the last frame
            ' carrying the remaining 28.
            If DataLeng > Pnum Then
                LenNow2 = LenNow2 + Pnum
                DataLeng = DataLeng - Pnum
            Else
                Exit While
            End If
        End While

        'found all answer
        WritePLCData = True

' Reached after the loop and from every GoTo or runtime error; ComData_Err is set to the result
' and Com_Hold cleared.
ErrHandle:
        If WritePLCData = False Then
            NorleNix.Common.ComData_Err = True
            NorleNix.Common.ComData_Err = True
        Else
            NorleNix.Common.ComData_Err = False
            NorleNix.Common.ComData_Err = False
        End If
        NorleNix.Common.Com_Hold = False
    End Function

    ''' <summary>
    ''' Reads ByteSum bytes (ByteSum / 2 registers) from StartAddr into tempPLCData. Only function 3
    ''' is split into chunks: 93 registers over USB (ComStyle 2), where the address byte becomes the
    ''' YzCode sequence number, and 120 otherwise. Each chunk is sent, answered and checked before
    ''' the next; three failed attempts in total, counted over the whole call rather than per chunk,
    ''' end it with False.
    ''' </summary>
    Private Function ReadPLCData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt16, ByVal ByteSum As UInt16) As Boolean

        Dim SendBytes(7), ReadBytes() As Byte
        Dim bytLen As UInt16 = 0
        Dim LenNow As UInt16
        Dim i, Pnum, SendNum, AlreadySend, LenNow2, TotalLen As UInt16
        Dim RequestError As Byte = 3
        Dim ReadError As Byte = 3
        Dim ReadByteSum As UInt16

        AlreadySend = 0
        LenNow2 = 0
        ' Registers are 16 bits, so the register count is half the byte count, and tempPLCData is
        ' sized for the full result before any chunk arrives.
        ReadByteSum = ByteSum / 2
        ReDim tempPLCData(ByteSum - 1)
        On Error GoTo ErrHandle
        NorleNix.Common.Com_Hold = True

        While True
            If (NorleNix.Common.ComStyle = 2) Then
                Pnum = 93
                If (NorleNix.Common.YzCode = 255) Then NorleNix.Common.YzCode = 0
                NorleNix.Common.YzCode = NorleNix.Common.YzCode + 1
                Addr = NorleNix.Common.YzCode
            Else
                Pnum = 120
            End If
            If ReadByteSum > Pnum And FunNum = 3 Then
                LenNow = Pnum
            Else
                LenNow = ReadByteSum
            End If

            While True
                ReadPLCData = False
                If FrmMain.ToolStripProgressBar1.Value < 95 Then FrmMain.ToolStripProgressBar1.Value = FrmMain.ToolStripProgressBar1.Value + 1
                If NorleNix.Common.Com_Err = True Then GoTo ErrHandle
                If ((NorleNix.Common.ComStyle = 3) And (Not NorleNix.Common.TCPClient Is Nothing)) Then
                    If (NorleNix.Common.TCPClient.Connected = False) Then GoTo ErrHandle
                End If


                ' Expected reply lengths: function 3 returns address, function, byte count, 2
                ' bytes per register and 2 CRC bytes, so 93 registers need 191 bytes with data
                ' from offset 3; functions 5 and 6 return 8 bytes, and 2 data bytes are taken from
                ' offset 4 or 3.
                If FunNum = 3 Then
                    bytLen = LenNow * 2 + 5
                    LenNow2 = bytLen - 5
                    ReadError = 3
                ElseIf FunNum = 5 Then
                    bytLen = 8
                    LenNow2 = bytLen - 6
                    ReadError = 4
                ElseIf FunNum = 6 Then
                    bytLen = 8
                    LenNow2 = bytLen - 6
                    ReadError = 3
                End If

                ' Serial and USB requests are 8 bytes: address, function, start register plus
                ' registers already read, register count, each high byte first, then the CRC low
                ' then high. TCP (ComStyle 3) builds no frame here.
                If Not (NorleNix.Common.ComStyle = 3) Then
                    ReDim SendBytes(7)
                    SendBytes(0) = Addr
                    SendBytes(1) = FunNum
                    SendBytes(2) = (StartAddr + AlreadySend) >> 8
                    SendBytes(3) = (StartAddr + AlreadySend) And &HFF
                    SendBytes(4) = (LenNow) >> 8
                    SendBytes(5) = ((LenNow) And &HFF)
                    NorleNix.Common.CRCH = 255
                    NorleNix.Common.CRCL = 255
                    Common.Calc_CRC(SendBytes(0))
                    Common.Calc_CRC(SendBytes(1))
                    Common.Calc_CRC(SendBytes(2))
                    Common.Calc_CRC(SendBytes(3))
                    Common.Calc_CRC(SendBytes(4))
                    Common.Calc_CRC(SendBytes(5))
                    SendBytes(6) = NorleNix.Common.CRCL
                    SendBytes(7) = NorleNix.Common.CRCH
                End If

                Select Case NorleNix.Common.ComStyle
                    Case 2

                        If USB_HID_4000N.WriteReport(SendBytes) = 0 Then
                            GoTo ErrHandle
                        End If
                    ' Serial: both buffers are emptied first, dropping leftover bytes from an
                    ' earlier exchange before the request goes out.
                    Case 1
                        NorleNix.Common.COM.WriteTimeout = 1000
                        NorleNix.Common.COM.ReadTimeout = 1000
                        NorleNix.Common.COM.DiscardOutBuffer()
                        NorleNix.Common.COM.DiscardInBuffer()
                        NorleNix.Common.COM.Write(buffer:=SendBytes, offset:=0, count:=8)
                End Select

                ' Any function number other than 3, 5 or 6 leaves bytLen at 0 and the call ends
                ' here with False.
                If bytLen = 0 Then Exit Function
                ReDim ReadBytes(bytLen - 1)
                NorleNix.Common.Tmr_Rxd_Flag = False

                Common.Tmr_Rxd.Interval = 1000
                Common.Tmr_Rxd.Enabled = True
                Select Case NorleNix.Common.ComStyle
                    Case 2
                        While NorleNix.Common.Tmr_Rxd_Flag = False
                            If USB_HID_4000N.ReadReport(ReadBytes) = True Then
                                Exit While
                            End If
                            Application.DoEvents()
                        End While
                        Common.Tmr_Rxd.Enabled = False
                    ' TCP: the request goes through TCPClient.WriteAsyncData with the register
                    ' start, count and function, and the reply is taken from ReadData once
                    ' ReadSuccess is True; a wait past the 5000 interval uses one attempt and
                    ' resends.
                    Case 3
                        If Not (NorleNix.Common.TCPClient Is Nothing) Then
                            Common.Tmr_Rxd.Interval = 5000
                            Call NorleNix.Common.TCPClient.WriteAsyncData(StartAddr + AlreadySend, LenNow, FunNum, Nothing)
                            While NorleNix.Common.Tmr_Rxd_Flag = False
                                If Not (NorleNix.Common.TCPClient Is Nothing) Then
                                    If NorleNix.Common.TCPClient.ReadSuccess = True Then
                                        ReadBytes = NorleNix.Common.TCPClient.ReadData
                                        Exit While
                                    End If
                                End If
                                Application.DoEvents()
                            End While
                            If NorleNix.Common.Tmr_Rxd_Flag = True Then
                                RequestError = RequestError - 1
                                If RequestError > 0 Then Continue While
                                GoTo ErrHandle
                            End If
                        Else
                            GoTo ErrHandle
                        End If
                        Common.Tmr_Rxd.Enabled = False
                    Case 1
                        ' Serial waits for exactly bytLen bytes; if the timer ends the wait first,
                        ' whatever is pending is still read and the CRC check below decides.
                        While NorleNix.Common.Tmr_Rxd_Flag = False
                            If NorleNix.Common.COM.BytesToRead = bytLen Then
                                Exit While
                            End If
                            Application.DoEvents()
                        End While
                        Common.Tmr_Rxd.Enabled = False
                        If NorleNix.Common.COM.BytesToRead Then
                            NorleNix.Common.COM.Read(buffer:=ReadBytes, offset:=0, count:=bytLen)
                        End If
                        NorleNix.Common.COM.DiscardInBuffer()
                End Select


                ' The CRC runs over all but the last two reply bytes and must equal them, low byte
                ' first; TCP replies skip this check and are copied from offset 0.
                If Not (NorleNix.Common.ComStyle = 3) Then
                    NorleNix.Common.CRCH = 255
                    NorleNix.Common.CRCL = 255
                    For i = 0 To bytLen - 3
                        Common.Calc_CRC(ReadBytes(i))
                        Application.DoEvents()
                    Next
                End If

                If (NorleNix.Common.ComStyle = 3) Then
                    For i = 0 To LenNow2 - 1
                        tempPLCData(i + AlreadySend * 2) = ReadBytes(i)
                    Next
                    ReadPLCData = True
                Else
                    If (((ReadBytes(bytLen - 2) = NorleNix.Common.CRCL) And (ReadBytes(bytLen - 1) = NorleNix.Common.CRCH))) Then
                        ' Chunk data lands at twice the registers already read: the second USB
                        ' chunk of 93 registers starts at byte 186.
                        For i = 0 To LenNow2 - 1
                            tempPLCData(i + AlreadySend * 2) = ReadBytes(i + ReadError)
                        Next
                        ReadPLCData = True
                    End If
                End If

                ' A bad CRC or a missing reply costs one of the three attempts and resends the
                ' same chunk.
                If ReadPLCData = False Then
                    RequestError = RequestError - 1
                    If RequestError > 0 Then
                        Continue While
                    End If
                    GoTo ErrHandle
                End If
                Exit While
            End While

            ' Moves to the next chunk only for function 3 while more registers remain than one
            ' chunk holds; otherwise this was the last chunk.
            If ReadByteSum > Pnum And FunNum <> 1 And FunNum <> 5 And FunNum <> 6 Then
                AlreadySend = AlreadySend + Pnum
                ReadByteSum = ReadByteSum - Pnum
                bytLen = 0
            Else
                Exit While
            End If
        End While
' ComData_Err is set to the result and Com_Hold cleared, whether reached by the loop ending or by
' an error.
ErrHandle:
        If ReadPLCData = False Then
            NorleNix.Common.ComData_Err = True
            NorleNix.Common.ComData_Err = True
        Else
            NorleNix.Common.ComData_Err = False
            NorleNix.Common.ComData_Err = False
        End If
        NorleNix.Common.Com_Hold = False

    End Function

    ''' <summary>
    ''' Copies a two-dimensional byte table row by row into one array, element (r, c) going to r *
    ''' columns + c. With Nums -1 every row is copied; otherwise only the first Nums rows, which
    ''' must not exceed the row count, and Nums 0 gives an empty array. For a 3 x 16 table and Nums
    ''' 2 the result is 32 bytes, with row 1 at 16 to 31.
    ''' </summary>
    Function TwoToOneArray(ByVal Source(,) As Byte, Optional ByVal Nums As Int16 = -1) As Byte()
        Dim intTmp As Integer
        Dim intTmp2 As Integer
        Dim DesArray() As Byte
        If Nums = -1 Then

            ReDim DesArray(Source.Length - 1)

            For intTmp = 0 To Source.GetLength(0) - 1
                For intTmp2 = 0 To Source.GetLength(1) - 1
                    DesArray(intTmp * Source.GetLength(1) + intTmp2) = Source(intTmp, intTmp2)
                Next
            Next
        Else
            ReDim DesArray(Nums * Source.GetLength(1) - 1)

            For intTmp = 0 To Nums - 1
                For intTmp2 = 0 To Source.GetLength(1) - 1
                    DesArray(intTmp * Source.GetLength(1) + intTmp2) = Source(intTmp, intTmp2)
                Next
            Next

        End If
        Return DesArray
    End Function



    ''' <summary>
    ''' Unit suffix for an instrument index, added after both bounds in RestoreNode; 53 and 54 have
    ''' units only for the four listed models, and unlisted indices get an empty string.
    ''' </summary>
    Public Function GetUnit(ByVal InstrumentValue As Byte) As String
        Select Case InstrumentValue
            Case 0 To 5, 7 To 12      'V
                Return "V"
            Case 6, 13      'Hz
                Return "Hz"
            Case 14 To 17      'A
                Return "A"
            Case 18 To 21      '单位
                Return "kW"
            Case 53      '单位
                Select Case Define.InitValue(0)
                    Case "HGM9510", "HGM9520", "HGM9530", "HGM9540"
                        Return "kW"
                    Case Else
                        Return ""
                End Select
            Case 54
                Select Case Define.InitValue(0)
                    Case "HGM9510", "HGM9520", "HGM9530", "HGM9540"
                        Return "kvar"
                    Case Else
                        Return ""
                End Select
            Case 22 To 25      '单位
                Return "kvar"
            Case 26 To 29      '单位
                Return "kVA"
            Case 34      '单位
                Return "r/min"
            Case 35, 46      '单位
                Return "V"
            Case 36      '单位
                Return "°C"
            Case 37      '单位
                Return "kPa"
            Case 38      '单位
                Return "%"
            Case 39, 40      '单位
                Return ""
            Case 41, 44, 45      '单位
                Return "kWh"
            Case 42      '单位
                Return "kvarh"
            Case 43      '单位
                Return "kVAh"
            Case 47, 49, 51      '单位
                Return "h"
            Case 48, 50, 52      '单位
                Return ""
            Case Else      '单位
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Names the set bits of value: bit n adds entry n of the language's table, joined by commas,
    ''' and bits beyond the table's length are ignored. Value 5 gives entries 0 and 2, as "a,c" for
    ''' a table a, b, c. A value of 0 returns the not-used text instead.
    ''' </summary>
    Private Function GetDisplayStr(ByVal value As UInt32, ByVal Str_C() As String, ByVal Str_E() As String, ByVal Str_TW() As String) As String
        Dim tmpString() As String
        If Define.InitValue(1) = 0 Then
            If value = 0 Then Return "未使用"
            tmpString = Str_C
        ElseIf Define.InitValue(1) = 2 Then
            If value = 0 Then Return "未使用"
            tmpString = Str_TW
        Else
            If value = 0 Then Return "No Used"
            tmpString = Str_E
        End If
        Dim tmpInt As Integer
        Dim tmpStr As String = ""
        For tmpInt = 0 To tmpString.Length - 1
            If ((value >> tmpInt) And &H1) = 1 Then tmpStr = IIf(tmpStr = "", "", tmpStr & ",") & tmpString(tmpInt)
        Next
        Return tmpStr
    End Function

    ''' <summary>
    ''' Picks one of three strings the same way as the label tables: 0 gives Str_C, 2 gives Str_TW,
    ''' any other value Str_E.
    ''' </summary>
    Private Function GetLanStr(ByVal Str_C As String, ByVal Str_E As String, ByVal Str_TW As String) As String
        If Define.InitValue(1) = 0 Then
            Return Str_C
        ElseIf Define.InitValue(1) = 2 Then
            Return Str_TW
        Else
            Return Str_E
        End If
    End Function

End Module
