Imports System.Text
''' <summary>
''' Shared helpers of the HPM6-PPU pages: language tables, rights bits, enable bits, the Modbus link
''' (HPM6's Mod_Frame: TCP through NorleNix.Common.TCPClient, RTU over USB or on NorleNix.Common.COM)
''' and the log reads.
''' </summary>
Friend Module Common_HPM6_PPU

    ''' <summary>
    ''' Result of ReadModulePassword, as WorkMain_HPM6_PPU and Mod_WriteFont test it: 0 (_False) the
    ''' link failed, 2 refused, 3 (_NewParaSet) ends without a message (the password dialog was left),
    ''' 1 lets the command through.
    ''' </summary>
    Public Enum ReadPWResult
        _False = 0
        _True = 1
        _NoRight = 2
        _NewParaSet = 3
    End Enum

    Public Event ReadOverEvent()
    Public Event Clear_Event()
    Public Event ReadOverEventLog()
    Public Event Clear_EventLog()

#Region "语言"
    ''' <summary>The entry of the table in the language chosen (简体中文 _C, 繁体中文 _TW, else _E).</summary>
    Private Function LanTable(ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String) As String()
        Select Case NorleNix.Common.Language
            Case NorleNix.Common._Language.简体中文
                Return Str_C
            Case NorleNix.Common._Language.繁体中文
                Return Str_TW
            Case Else
                Return Str_E
        End Select
    End Function

    Public Sub AddComboItem(ByVal Cbo As ComboBox, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String)
        Dim items() As String = LanTable(Str_C, Str_TW, Str_E)
        Cbo.Items.Clear()
        If items IsNot Nothing Then Cbo.Items.AddRange(items)
    End Sub

    Public Function GetLanString(ByVal Index As Integer, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String) As String
        Dim items() As String = LanTable(Str_C, Str_TW, Str_E)
        If items Is Nothing OrElse Index < 0 OrElse Index > UBound(items) Then Return ""
        Return items(Index)
    End Function

    Public Function Info(ByVal inftxt As ParaSet_HPM6_PPU.info_Text) As String
        Return GetLanString(inftxt, ParaSet_HPM6_PPU.info_Text_C, ParaSet_HPM6_PPU.info_Text_TW, ParaSet_HPM6_PPU.info_Text_E)
    End Function

    ''' <summary>The text in the first (Chinese) language of the display: 繁体 when chosen, else 简体.</summary>
    Public Function Info1(ByVal inftxt As ParaSet_HPM6_PPU.info_Text) As String
        If NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then Return ParaSet_HPM6_PPU.info_Text_TW(inftxt)
        Return ParaSet_HPM6_PPU.info_Text_C(inftxt)
    End Function
#End Region

#Region "权限位和使能位"
    ''' <summary>
    ''' Rights of element Index of a block: bit Index Mod 16 of word QXindex + Index \ 16 of the
    ''' rights block (BigConfig_5000 technician, BigConfig_5500 operator).
    ''' </summary>
    Public Function readLevel(ByVal Config As BigConfig, ByVal Index As Integer, ByVal QXConfig As BigConfig, ByVal QXindex As Integer) As Boolean
        Dim w As Integer = QXindex + Index \ 16
        If QXConfig Is Nothing OrElse w < 0 OrElse w >= QXConfig.ConfigList.Count Then Return False
        Return ((QXConfig.ConfigList(w).IndataValue >> (Index Mod 16)) And 1) = 1
    End Function

    ''' <summary>Sets or clears the rights bits of Count elements from Index on.</summary>
    Public Sub writeLevel(ByVal Config As BigConfig, ByVal Index As Integer, ByVal QXConfig As BigConfig, ByVal QXindex As Integer, ByVal Checked As Boolean, ByVal Count As Integer)
        For i As Integer = Index To Index + Count - 1
            Dim w As Integer = QXindex + i \ 16
            If QXConfig Is Nothing OrElse w < 0 OrElse w >= QXConfig.ConfigList.Count Then Exit Sub
            Dim v As UInt16 = QXConfig.ConfigList(w).IndataValue
            If Checked Then
                v = v Or CUShort(1 << (i Mod 16))
            Else
                v = v And Not CUShort(1 << (i Mod 16))
            End If
            QXConfig.ConfigList(w).IndataValue = v
        Next
    End Sub

    Public Function getEnableInfo(ByVal Value As UInt16, ByVal Bit As Integer) As Boolean
        Return ((Value >> Bit) And 1) = 1
    End Function

    Public Function setEnableInfo(ByVal Bit0 As Boolean, ByVal Bit1 As Boolean, ByVal Bit2 As Boolean) As UInt16
        Return CUShort(IIf(Bit0, 1, 0) Or IIf(Bit1, 2, 0) Or IIf(Bit2, 4, 0))
    End Function

    ''' <summary>
    ''' The rights columns: the frame only for the engineer (UserQX 9), the technician column
    ''' (BigConfig_5000) and the operator column (BigConfig_5500) as the users are enabled.
    ''' </summary>
    Public Sub QXShow(ByVal Frame As Control, ByVal Technician As Control, ByVal Operator_ As Control)
        Frame.Visible = (NorleNix.Common.UserQX = 9)
        Technician.Visible = TechnicianEnable
        Operator_.Visible = OperatorEnable
    End Sub

    Public Function BitDataN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
        Return ((RealTimeByteData(D) >> d1) And 1) = 1
    End Function

    ''' <summary>Lamp of bit Bit of Word: lit red when set, grey when clear.</summary>
    Public Sub SetOutputPic(ByVal Word As UInt16, ByVal Bit As Integer, ByVal Pbox As PictureBox)
        Dim img As New Bitmap(16, 16)
        Using g As Graphics = Graphics.FromImage(img)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.FillEllipse(If(((Word >> Bit) And 1) = 1, Brushes.Red, Brushes.Gray), 1, 1, 14, 14)
        End Using
        Pbox.Image = img
    End Sub
#End Region

#Region "文本"
    ''' <summary>Cuts the text of sender (a TextBox or ComboBox) to MaxByte bytes of UTF-8.</summary>
    Public Sub ChkTxtMaxByte_UTF8(ByVal sender As Object, Optional ByVal MaxByte As Integer = 20)
        Dim txt As String = sender.Text
        If Encoding.UTF8.GetByteCount(txt) <= MaxByte Then Exit Sub
        Dim n As Integer = txt.Length
        While n > 0 AndAlso Encoding.UTF8.GetByteCount(txt.Substring(0, n)) > MaxByte
            n -= 1
        End While
        sender.Text = txt.Substring(0, n)
        sender.SelectionStart = n
    End Sub

    ''' <summary>
    ''' Formats Sec * multiple as days, hours, minutes and seconds, leaving out zero minutes or
    ''' seconds below one day (as HGM9X00's Common.DisTime).
    ''' </summary>
    Public Function DisTime(ByVal Sec As UInt32, Optional ByVal multiple As Decimal = 1) As String
        Dim tmp As Decimal = multiple * Sec
        If tmp < 60 Then Return tmp & "s"
        Dim t As Long = CLng(Int(tmp))
        Dim s As Decimal = tmp Mod 60
        If tmp < 3600 Then Return t \ 60 & "min " & If(s = 0, "", s & "s")
        If tmp < 86400 Then
            Return t \ 3600 & "h " & If((t Mod 3600) \ 60 = 0, "", (t Mod 3600) \ 60 & "min ") & If(s = 0, "", s & "s")
        End If
        Return t \ 86400 & "d " & (t Mod 86400) \ 3600 & "h " & (t Mod 3600) \ 60 & "min " & s & "s"
    End Function
#End Region

#Region "通讯"
    ''' <summary>
    ''' One Modbus transfer with the controller. Functions 3/4 read DataLeng registers into InData
    ''' (at most 120 a frame over TCP, 93 on the serial port), 5 writes coil StartAddr with value
    ''' DataLeng, 6 writes register StartAddr with value DataLeng; 9 (a flash command DataLeng) and
    ''' 10 (DataLeng bytes of ByteDatas) carry a 32-bit address. PStart/PEnd, when set, move the progress bar across the transfer.
    ''' </summary>
    Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As UInt16,
                                  Optional ByVal ByteDatas() As Byte = Nothing, Optional ByVal PStart As Integer = -1, Optional ByVal PEnd As Integer = -1) As Boolean
        Dim ok As Boolean = Transfer(NorleNix.Common.TCPClient, Addr, FunNum, StartAddr, DataLeng, ByteDatas, PStart, PEnd)
        NorleNix.Common.ComData_Err = Not ok
        If Not ok Then
            NorleNix.Common.MainConn = False
            If NorleNix.Common.ComStyle = 2 Then NorleNix.Common.UsbConn = 0
        End If
        Return ok
    End Function

    ''' <summary>The same transfer with the display unit (TCPClientShow).</summary>
    Public Function ReadWriteDataShow(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As UInt16,
                                      Optional ByVal ByteDatas() As Byte = Nothing, Optional ByVal PStart As Integer = -1, Optional ByVal PEnd As Integer = -1) As Boolean
        Dim client As NorleNix.ModbusTCP = NorleNix.Common.TCPClientShow
        If client Is Nothing Then client = NorleNix.Common.TCPClient
        Return Transfer(client, Addr, FunNum, StartAddr, DataLeng, ByteDatas, PStart, PEnd)
    End Function

    Private Function Transfer(ByVal Client As NorleNix.ModbusTCP, ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As UInt16,
                              ByVal ByteDatas() As Byte, ByVal PStart As Integer, ByVal PEnd As Integer) As Boolean
        Dim perFrame As Integer = If(Client IsNot Nothing, 120, 93)
        Dim done As Integer = 0
        Dim total As Integer = DataLeng
        NorleNix.Common.Com_Hold = True
        Try
            If FunNum = 3 Or FunNum = 4 Then
                ReDim InData(Math.Max(DataLeng, 20) - 1)
                While done < total
                    Dim n As Integer = Math.Min(perFrame, total - done)
                    Dim reply() As Byte = Nothing
                    If Not OneFrame(Client, Addr, FunNum, StartAddr + CULng(done), CUShort(n), Nothing, reply) Then Return False
                    For i As Integer = 0 To n - 1
                        InData(done + i) = CUShort(reply(2 * i)) << 8 Or reply(2 * i + 1)
                    Next
                    done += n
                    If PStart >= 0 AndAlso PEnd > PStart AndAlso NorleNix.Common.ProgressBar IsNot Nothing Then
                        NorleNix.Common.ProgressBar.Value = PStart + (PEnd - PStart) * done \ Math.Max(total, 1)
                    End If
                End While
                Return True
            ElseIf FunNum = 10 Then
                ' The bytes go out in blocks of at most 52, each at its own flash address.
                If ByteDatas Is Nothing Then Return True
                total = Math.Min(total, ByteDatas.Length)
                While done < total
                    Dim part() As Byte = ByteDatas.Skip(done).Take(Math.Min(52, total - done)).ToArray()
                    If Not OneFrame(Client, Addr, FunNum, StartAddr + CULng(done), CUShort(part.Length), part, Nothing) Then Return False
                    done += part.Length
                    If PStart >= 0 AndAlso PEnd > PStart AndAlso NorleNix.Common.ProgressBar IsNot Nothing Then
                        NorleNix.Common.ProgressBar.Value = PStart + (PEnd - PStart) * done \ Math.Max(total, 1)
                    End If
                End While
                Return True
            Else
                Dim reply() As Byte = Nothing
                If Not OneFrame(Client, Addr, FunNum, StartAddr, DataLeng, ByteDatas, reply) Then Return False
                ReDim InData(Math.Max(reply.Length \ 2, 20) - 1)
                For i As Integer = 0 To reply.Length \ 2 - 1
                    InData(i) = CUShort(reply(2 * i)) << 8 Or reply(2 * i + 1)
                Next
                If PEnd >= 0 AndAlso NorleNix.Common.ProgressBar IsNot Nothing Then NorleNix.Common.ProgressBar.Value = PEnd
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            NorleNix.Common.Com_Hold = False
        End Try
    End Function

    Public Function ReadConfig(ByVal Config As BigConfig, ByVal BarValue As Integer, ByVal isShow As Boolean) As Boolean
        If Not Config.ReadConfig(isShow) Then Return False
        If NorleNix.Common.ProgressBar IsNot Nothing Then NorleNix.Common.ProgressBar.Value = Math.Min(BarValue, 100)
        Return True
    End Function

    Public Function ReadModConfig(ByVal Config As BigConfig, ByVal BarValue As Integer, ByVal isShow As Boolean) As Boolean
        If Not Config.ReadModValue(isShow) Then Return False
        If NorleNix.Common.ProgressBar IsNot Nothing Then NorleNix.Common.ProgressBar.Value = Math.Min(BarValue, 100)
        Return True
    End Function

    ''' <summary>Writes the changed words of a block; on a failure the write ends (WConfig cleared).</summary>
    Public Function WriteConfig(ByVal Config As BigConfig, ByVal BarValue As Byte, ByVal AvgBar As Byte, ByVal QXindex As Integer, ByVal isShow As Boolean) As Boolean
        If Config.WriteConfig(BarValue, AvgBar, QXindex, isShow) Then Return True
        WorkNum = 0
        NorleNix.Common.ComCmd.WConfig = False
        If NorleNix.Common.ProgressBar IsNot Nothing Then NorleNix.Common.ProgressBar.Visible = False
        If NorleNix.Common.BtnCancel IsNot Nothing Then NorleNix.Common.BtnCancel.Visible = False
        Return False
    End Function

    ''' <summary>
    ''' Reads the controller's passwords (engineer at Addr_Config_Module + 3, technician at 5000,
    ''' operator at 5500) and, while nobody is logged in, shows the terms of use (HPM6's TOSPS: Cancel
    ''' ends the action as a cancelled password does) and then asks for one (InPW2).
    ''' </summary>
    Public Function ReadModulePassword() As ReadPWResult
        If Not ReadWriteData(NorleNix.Common.ModAddr, 3, CULng(Addr_Config_Module + 3), 1) Then Return ReadPWResult._False
        ModPassword = CStr(InData(0)).PadLeft(5, "0"c)
        If Not ReadWriteData(NorleNix.Common.ModAddr, 3, 5000, 1) Then Return ReadPWResult._False
        TechnicianPwd = CStr(InData(0)).PadLeft(5, "0"c)
        If Not ReadWriteData(NorleNix.Common.ModAddr, 3, 5500, 1) Then Return ReadPWResult._False
        OperatorPwd = CStr(InData(0)).PadLeft(5, "0"c)
        If NorleNix.Common.UserQX = 1 Or NorleNix.Common.UserQX = 2 Or NorleNix.Common.UserQX = 9 Then Return ReadPWResult._True
        If Not TOSPS.Accepted() Then Return ReadPWResult._NewParaSet
        Using dlg As New InPW2
            Select Case dlg.ShowDialog()
                Case DialogResult.OK
                    Return ReadPWResult._True
                Case DialogResult.Cancel
                    Return ReadPWResult._NewParaSet
                Case Else
                    Return ReadPWResult._NoRight
            End Select
        End Using
    End Function
#End Region

#Region "记录"
    ''' <summary>
    ''' A log record is four words: the event code, year/month, day/hour and minute/second (high
    ''' byte/low byte), as enum_MoreEventRecord_Big names them; a code of 0 ends the log.
    ''' </summary>
    Private Function ReadLogRecords(ByVal Addr As UInt32, ByVal Count As Integer, ByVal Texts_C() As String, ByVal Texts_TW() As String, ByVal Texts_E() As String) As Boolean
        Const Words As Integer = 4
        If Not ReadWriteData(NorleNix.Common.ModAddr, 3, Addr, CUShort(Count * Words), Nothing, 10, 90) Then Return False
        Dim list As New List(Of _EventRecord)
        For i As Integer = 0 To Count - 1
            Dim code As UInt16 = InData(i * Words)
            If code = 0 Then Exit For
            Dim r As New _EventRecord
            r.EventType = GetLanString(code - 1, Texts_C, Texts_TW, Texts_E)
            If r.EventType = "" Then r.EventType = CStr(code)
            r.EventItem = CStr(code)
            r.EventDate = String.Format("20{0:00}-{1:00}-{2:00}", InData(i * Words + 1) >> 8, InData(i * Words + 1) And &HFF, InData(i * Words + 2) >> 8)
            r.EventTime = String.Format("{0:00}:{1:00}:{2:00}", InData(i * Words + 2) And &HFF, InData(i * Words + 3) >> 8, InData(i * Words + 3) And &HFF)
            r.Remark = ""
            list.Add(r)
        Next
        EventRecord = list.ToArray()
        Return True
    End Function

    ''' <summary>The 20 alarm records at AlarmLogAddr.</summary>
    Public Function ReadAlarmlog() As Boolean
        If Not ReadLogRecords(AlarmLogAddr, 20, ParaSet_HPM6_PPU.AlarmStr_C, ParaSet_HPM6_PPU.AlarmStr_TW, ParaSet_HPM6_PPU.AlarmStr_E) Then Return False
        RaiseEvent ReadOverEvent()
        Return True
    End Function

    ''' <summary>The 100 event records at EventLogAddr.</summary>
    Public Function ReadEventlog() As Boolean
        If Not ReadLogRecords(EventLogAddr, 100, ParaSet_HPM6_PPU.EventLog_C, ParaSet_HPM6_PPU.EventLog_TW, ParaSet_HPM6_PPU.EventLog_E) Then Return False
        RaiseEvent ReadOverEventLog()
        Return True
    End Function

    ''' <summary>Clears the alarm log: coil write to Addr_Adjust_ClearEvent.</summary>
    Public Function ClearEvent() As Boolean
        If Not ReadWriteData(NorleNix.Common.ModAddr, 6, Addr_Adjust_ClearEvent, 1) Then Return False
        EventRecord = New _EventRecord() {}
        RaiseEvent Clear_Event()
        Return True
    End Function

    ''' <summary>Clears the event log (value 2 to Addr_Adjust_ClearEvent).</summary>
    Public Function ClearEventLog() As Boolean
        If Not ReadWriteData(NorleNix.Common.ModAddr, 6, Addr_Adjust_ClearEvent, 2) Then Return False
        EventRecord = New _EventRecord() {}
        RaiseEvent Clear_EventLog()
        Return True
    End Function

    ''' <summary>
    ''' The record list at MoreEventAddr: the count and the newest index, then the records
    ''' (event, year/month, day/hour, minute/second) of enum_MoreEventRecord_Big.
    ''' </summary>
    Public Function ReadMoreEventlog_Big() As Boolean
        If Not ReadWriteData(NorleNix.Common.ModAddr, 3, MoreEventAddr, 2) Then Return False
        Dim n As Integer = Math.Min(CInt(InData(0)), 100)
        If n = 0 Then
            EventRecord = New _EventRecord() {}
            Return True
        End If
        Return ReadLogRecords(MoreEventAddr + 2UI, n, ParaSet_HPM6_PPU.AlarmStr_C, ParaSet_HPM6_PPU.AlarmStr_TW, ParaSet_HPM6_PPU.AlarmStr_E)
    End Function

    ''' <summary>The data group (enum_MoreEventRecord_Small) saved with one record, at Addr.</summary>
    Public Function ReadMoreEventlog_Small(ByVal Addr As UInt32) As Boolean
        If Not ReadWriteData(NorleNix.Common.ModAddr, 3, Addr, enum_MoreEventRecord_Small.总数) Then Return False
        ReDim MoreEventRecord(0)
        With MoreEventRecord(0)
            .单位 = CStr(InData(enum_MoreEventRecord_Small.单位))
            .母排UA = CStr(InData(enum_MoreEventRecord_Small.母排UAUAB))
            .母排UB = CStr(InData(enum_MoreEventRecord_Small.母排UBUBC))
            .母排UC = CStr(InData(enum_MoreEventRecord_Small.母排UCUCA))
            .母排频率 = CStr(InData(enum_MoreEventRecord_Small.母排频率))
            .发电UA = CStr(InData(enum_MoreEventRecord_Small.发电UAUAB))
            .发电UB = CStr(InData(enum_MoreEventRecord_Small.发电UBUBC))
            .发电UC = CStr(InData(enum_MoreEventRecord_Small.发电UCUCA))
            .发电频率 = CStr(InData(enum_MoreEventRecord_Small.发电频率))
            .A相电流 = CStr(InData(enum_MoreEventRecord_Small.A相电流))
            .B相电流 = CStr(InData(enum_MoreEventRecord_Small.B相电流))
            .C相电流 = CStr(InData(enum_MoreEventRecord_Small.C相电流))
            .接地电流 = CStr(InData(enum_MoreEventRecord_Small.接地电流))
            .电源电压 = CStr(InData(enum_MoreEventRecord_Small.电源电压))
            .有功功率 = CStr(InData(enum_MoreEventRecord_Small.有功功率))
            .无功功率 = CStr(InData(enum_MoreEventRecord_Small.无功功率))
            .模拟输入1 = CStr(InData(enum_MoreEventRecord_Small.模拟输入1))
            .模拟输入2 = CStr(InData(enum_MoreEventRecord_Small.模拟输入2))
        End With
        Return True
    End Function

    ''' <summary>Empties the record list at MoreEventAddr (its count to 0).</summary>
    Public Function ClearMoreEvent() As Boolean
        If Not ReadWriteData(NorleNix.Common.ModAddr, 6, MoreEventAddr, 0) Then Return False
        EventRecord = New _EventRecord() {}
        RaiseEvent Clear_Event()
        Return True
    End Function
    ''' <summary>
    ''' The start picture (NorleNix.Common.PicData, 272 x 480 words) to the display's flash at
    ''' StartPic_Addr, 240 bytes a frame with function 10.
    ''' </summary>
    Public Function WritePicture() As Boolean
        Dim bytes As New List(Of Byte)
        For y As Integer = 0 To NorleNix.Common.PicData.GetUpperBound(0)
            For x As Integer = 0 To NorleNix.Common.PicData.GetUpperBound(1)
                bytes.Add(CByte(NorleNix.Common.PicData(y, x) >> 8))
                bytes.Add(CByte(NorleNix.Common.PicData(y, x) And &HFF))
            Next
        Next
        Const Chunk As Integer = 240
        For i As Integer = 0 To bytes.Count - 1 Step Chunk
            Dim part() As Byte = bytes.GetRange(i, Math.Min(Chunk, bytes.Count - i)).ToArray()
            If Not ReadWriteDataShow(0, 10, CULng(StartPic_Addr + i), CUShort(part.Length), part, 90 * i \ bytes.Count, 90 * (i + part.Length) \ bytes.Count) Then Return False
        Next
        Return True
    End Function
#End Region

End Module
