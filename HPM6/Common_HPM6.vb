Imports System.IO.Ports

''' <summary>
''' Shared helpers of the HPM6 pages: language tables, rights and enable bits, the Modbus link with
''' the controller (Mod_Frame: TCP through NorleNix.Common.TCPClient, or RTU over USB or on
''' NorleNix.Common.COM), the block read/write wrappers of the work cycle, the password check and the logs.
''' </summary>
Module Common_HPM6

    ''' <summary>ReadModulePassword: 0 link failed, 1 go on, 2 no rights, 3 cancelled by the user.</summary>
    Public Enum ReadPWResult
        通讯失败 = 0
        成功 = 1
        没有权限 = 2
        取消 = 3
    End Enum

    Public Event ReadOverEvent()
    Public Event Clear_Event()

#Region "语言"
    Private Function LanTable(ByVal Str_C() As Object, ByVal Str_TW() As Object, ByVal Str_E() As Object) As Object()
        Select Case NorleNix.Common.Language
            Case NorleNix.Common._Language.简体中文
                Return Str_C
            Case NorleNix.Common._Language.繁体中文
                Return Str_TW
            Case Else
                Return Str_E
        End Select
    End Function

    Public Sub AddComboItem(ByVal Cbo As ComboBox, ByVal Str_C() As Object, ByVal Str_TW() As Object, ByVal Str_E() As Object)
        Dim items() As Object = LanTable(Str_C, Str_TW, Str_E)
        Cbo.Items.Clear()
        If items IsNot Nothing Then Cbo.Items.AddRange(items)
    End Sub

    Public Function GetLanString(ByVal Index As Integer, ByVal Str_C() As Object, ByVal Str_TW() As Object, ByVal Str_E() As Object) As String
        Dim items() As Object = LanTable(Str_C, Str_TW, Str_E)
        If items Is Nothing OrElse Index < 0 OrElse Index > UBound(items) Then Return ""
        Return CStr(items(Index))
    End Function

    Public Function Info(ByVal inftxt As info_Text) As String
        Return GetLanString(inftxt, info_Text_C, info_Text_TW, info_Text_E)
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

    ''' <summary>Sets (Checked) or clears the rights bits of Count elements from Index on, as readLevel reads them.</summary>
    Public Sub writeLevel(ByVal Config As BigConfig, ByVal Index As Integer, ByVal QXConfig As BigConfig, ByVal QXindex As Integer, ByVal Checked As Boolean, ByVal Count As Integer)
        For i As Integer = Index To Index + Count - 1
            Dim w As Integer = QXindex + i \ 16
            If QXConfig Is Nothing OrElse w < 0 OrElse w >= QXConfig.ConfigList.Count Then Exit Sub
            Dim v As UShort = QXConfig.ConfigList(w).IndataValue
            If Checked Then
                v = v Or CUShort(1 << (i Mod 16))
            Else
                v = v And Not CUShort(1 << (i Mod 16))
            End If
            QXConfig.ConfigList(w).IndataValue = v
        Next
    End Sub

    ''' <summary>Bit Bit of an enable word (bit 0 the protection itself, bits 1 and 2 its options).</summary>
    Public Function getEnableInfo(ByVal Value As UShort, ByVal Bit As Integer) As Boolean
        Return ((Value >> Bit) And 1) = 1
    End Function

    Public Function setEnableInfo(ByVal Bit0 As Boolean, ByVal Bit1 As Boolean, ByVal Bit2 As Boolean) As UShort
        Return CUShort(IIf(Bit0, 1, 0) Or IIf(Bit1, 2, 0) Or IIf(Bit2, 4, 0))
    End Function

    ''' <summary>
    ''' The rights columns of a page: the whole frame only for the engineer (UserQX 9), the
    ''' technician column and the operator column as those users are enabled.
    ''' </summary>
    Public Sub QXShow(ByVal Frame As Control, ByVal Technician As Control, ByVal Operator_ As Control)
        Frame.Visible = (NorleNix.Common.UserQX = Qx.SUPPER_MANAGER)
        Technician.Visible = TechnicianEnable
        Operator_.Visible = OperatorEnable
    End Sub
#End Region

#Region "通讯"
    ''' <summary>
    ''' One Modbus transfer with the controller. Functions 3/4 read DataLeng registers into InData
    ''' (at most 120 a frame over TCP, 93 on the serial port), 5 writes coil StartAddr with value
    ''' DataLeng, 6 writes register StartAddr with value DataLeng. Functions 9 and 10 reach the
    ''' 32-bit memory of the controller: 9 sends the control word DataLeng, 10 writes ByteDatas in
    ''' frames of at most 52 bytes. PStart/PEnd, when set, move the progress bar across the transfer.
    ''' </summary>
    Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As UShort,
                                  Optional ByVal ByteDatas() As Byte = Nothing, Optional ByVal PStart As Integer = -1, Optional ByVal PEnd As Integer = -1) As Boolean
        Dim ok As Boolean = Transfer(NorleNix.Common.TCPClient, Addr, FunNum, StartAddr, DataLeng, ByteDatas, PStart, PEnd)
        NorleNix.Common.ComData_Err = Not ok
        If Not ok AndAlso NorleNix.Common.ComStyle = 2 Then NorleNix.Common.UsbConn = 0
        Return ok
    End Function

    ''' <summary>The same transfer with the display unit (TCPClientShow, else the main link).</summary>
    Public Function ReadWriteDataShow(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As UShort,
                                      Optional ByVal ByteDatas() As Byte = Nothing, Optional ByVal PStart As Integer = -1, Optional ByVal PEnd As Integer = -1) As Boolean
        Dim client As NorleNix.ModbusTCP = NorleNix.Common.TCPClientShow
        If client Is Nothing Then client = NorleNix.Common.TCPClient
        Return Transfer(client, Addr, FunNum, StartAddr, DataLeng, ByteDatas, PStart, PEnd)
    End Function

    Private Sub SetBar(ByVal PStart As Integer, ByVal PEnd As Integer, ByVal done As Integer, ByVal total As Integer)
        If PStart >= 0 AndAlso PEnd > PStart AndAlso NorleNix.Common.ProgressBar IsNot Nothing Then
            NorleNix.Common.ProgressBar.Value = Math.Min(100, PStart + (PEnd - PStart) * done \ Math.Max(total, 1))
        End If
    End Sub

    Private Function Transfer(ByVal Client As NorleNix.ModbusTCP, ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As UShort,
                              ByVal ByteDatas() As Byte, ByVal PStart As Integer, ByVal PEnd As Integer) As Boolean
        NorleNix.Common.Com_Hold = True
        Try
            Dim reply() As Byte = Nothing
            Select Case FunNum
                Case 3, 4
                    Dim perFrame As Integer = If(Client IsNot Nothing, 120, 93)
                    Dim total As Integer = DataLeng
                    Dim done As Integer = 0
                    ReDim InData(Math.Max(total, 20) - 1)
                    While done < total
                        Dim n As Integer = Math.Min(perFrame, total - done)
                        If Not OneFrame(Client, Addr, FunNum, StartAddr + CULng(done), CUShort(n), Nothing, reply) Then Return False
                        For i As Integer = 0 To n - 1
                            InData(done + i) = CUShort(reply(2 * i)) << 8 Or reply(2 * i + 1)
                        Next
                        done += n
                        SetBar(PStart, PEnd, done, total)
                    End While
                    Return True
                Case 10
                    If ByteDatas Is Nothing Then Return True
                    Dim total As Integer = Math.Min(CInt(DataLeng), ByteDatas.Length)
                    Dim done As Integer = 0
                    While done < total
                        Dim n As Integer = Math.Min(52, total - done)
                        Dim part(n - 1) As Byte
                        Array.Copy(ByteDatas, done, part, 0, n)
                        If Not OneFrame(Client, Addr, FunNum, StartAddr + CULng(done), CUShort(n), part, reply) Then Return False
                        done += n
                        SetBar(PStart, PEnd, done, total)
                    End While
                    Return True
                Case Else
                    If Not OneFrame(Client, Addr, FunNum, StartAddr, DataLeng, ByteDatas, reply) Then Return False
                    SetBar(PStart, PEnd, 1, 1)
                    Return True
            End Select
        Catch ex As Exception
            Return False
        Finally
            NorleNix.Common.Com_Hold = False
        End Try
    End Function

#End Region

#Region "工作循环的配置读写"
    Public Function ReadConfig(ByVal Config As BigConfig, ByVal BarValue As Integer, ByVal isShow As Boolean) As Boolean
        If Not Config.ReadConfig(isShow) Then
            WorkNum = 0
            NorleNix.Common.ComCmd.RConfig = False
            If NorleNix.Common.ProgressBar IsNot Nothing Then NorleNix.Common.ProgressBar.Visible = False
            MsgBox(Info(info_Text.通讯失败), MsgBoxStyle.Information, Info(info_Text.提示))
            Return False
        End If
        If NorleNix.Common.ProgressBar IsNot Nothing Then NorleNix.Common.ProgressBar.Value = Math.Min(BarValue, 100)
        Return True
    End Function

    Public Function ReadModConfig(ByVal Config As BigConfig, ByVal BarValue As Integer, ByVal isShow As Boolean) As Boolean
        If Not Config.ReadModValue(isShow) Then
            WorkNum = 0
            NorleNix.Common.ComCmd.WConfig = False
            NorleNix.Common.ComCmd.CompareConfig = False
            If NorleNix.Common.ProgressBar IsNot Nothing Then NorleNix.Common.ProgressBar.Visible = False
            If NorleNix.Common.BtnCancel IsNot Nothing Then NorleNix.Common.BtnCancel.Visible = False
            MsgBox(Info(info_Text.通讯失败), MsgBoxStyle.Information, Info(info_Text.提示))
            Return False
        End If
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
    ''' Six ASCII characters in three words, the last word first and each word high byte first (as
    ''' Initvalue_HPM6 presets 9500[56..58]), given as the five-digit password.
    ''' </summary>
    Public Function PasswordText(ByVal w56 As UShort, ByVal w57 As UShort, ByVal w58 As UShort) As String
        Dim s As String = ""
        For Each w As UShort In New UShort() {w58, w57, w56}
            For Each b As Integer In New Integer() {w >> 8, w And &HFF}
                If b <> 0 Then s &= ChrW(b)
            Next
        Next
        If s.Length > 5 Then s = s.Substring(s.Length - 5)
        Return s.PadLeft(5, "0"c)
    End Function

    ''' <summary>
    ''' Reads the controller's engineer, technician and operator passwords (9500[56..64]) and, while
    ''' nobody is logged in, shows the terms of use (TOSPS: Cancel ends the action as a cancelled
    ''' password does) and then asks for one (ReadConfigPW, then the captcha InYZM).
    ''' </summary>
    Public Function ReadModulePassword() As ReadPWResult
        If Not ReadWriteData(NorleNix.Common.ModAddr, PDU_Read, CULng(Addr_Config_9500 + 56), 9) Then Return ReadPWResult.通讯失败
        ModPassword = PasswordText(InData(0), InData(1), InData(2))
        TechnicianPwd = PasswordText(InData(3), InData(4), InData(5))
        OperatorPwd = PasswordText(InData(6), InData(7), InData(8))
        If NorleNix.Common.UserQX = Qx.READ_LIMIT Or NorleNix.Common.UserQX = Qx.READ_WRITE_LIMIT Or NorleNix.Common.UserQX = Qx.SUPPER_MANAGER Then Return ReadPWResult.成功
        If Not TOSPS.Accepted() Then Return ReadPWResult.取消
        Using dlg As New ReadConfigPW
            Select Case dlg.ShowDialog()
                Case DialogResult.OK
                    Return ReadPWResult.成功
                Case DialogResult.Cancel
                    Return ReadPWResult.取消
                Case Else
                    Return ReadPWResult.没有权限
            End Select
        End Using
    End Function
#End Region

#Region "记录"
    ''' <summary>
    ''' Log records are four words each: the event code (the label address + 1, 0 ends the log),
    ''' year/month, day/hour and minute/second (high byte/low byte).
    ''' </summary>
    Private Function ReadLogRecords(ByVal Addr As UInteger, ByVal Count As Integer) As Boolean
        Const Words As Integer = 4
        If Not ReadWriteData(NorleNix.Common.ModAddr, PDU_Read, Addr, CUShort(Count * Words), Nothing, 10, 90) Then Return False
        Dim list As New List(Of _EventRecord)
        For i As Integer = 0 To Count - 1
            Dim code As UShort = InData(i * Words)
            If code = 0 Then Exit For
            Dim r As New _EventRecord
            r.EventType = GetLanString(code - 1, AlarmStr_C, AlarmStr_TW, AlarmStr_E)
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
        If Not ReadLogRecords(AlarmLogAddr, 20) Then Return False
        RaiseEvent ReadOverEvent()
        Return True
    End Function

    ''' <summary>The 100 event records at EventLogAddr.</summary>
    Public Function ReadEventlog() As Boolean
        If Not ReadLogRecords(EventLogAddr, 100) Then Return False
        RaiseEvent ReadOverEvent()
        Return True
    End Function

    ''' <summary>Clears the alarm log (1 to Addr_Adjust_ClearEvent).</summary>
    Public Function ClearEvent() As Boolean
        If Not ReadWriteData(NorleNix.Common.ModAddr, PDU_Write_Register, Addr_Adjust_ClearEvent, 1) Then Return False
        EventRecord = New _EventRecord() {}
        RaiseEvent Clear_Event()
        Return True
    End Function

    ''' <summary>Clears the event log (2 to Addr_Adjust_ClearEvent).</summary>
    Public Function ClearEventLog() As Boolean
        If Not ReadWriteData(NorleNix.Common.ModAddr, PDU_Write_Register, Addr_Adjust_ClearEvent, 2) Then Return False
        EventRecord = New _EventRecord() {}
        RaiseEvent Clear_Event()
        Return True
    End Function

    ''' <summary>
    ''' The record list at MoreEventAddr: its count and newest index, then the records of
    ''' enum_MoreEventRecord_Big (event, year/month, day/hour, minute/second).
    ''' </summary>
    Public Function ReadMoreEventlog_Big() As Boolean
        If Not ReadWriteData(NorleNix.Common.ModAddr, PDU_Read, MoreEventAddr, 2) Then Return False
        Dim n As Integer = Math.Min(CInt(InData(enum_MoreEventRecord_Big.历史记录数目)), 50)
        If n = 0 Then
            EventRecord = New _EventRecord() {}
            Return True
        End If
        Return ReadLogRecords(MoreEventAddr + 2UI, n)
    End Function

    ''' <summary>The data group saved with one record (enum_MoreEventRecord_Small), at Addr.</summary>
    Public Function ReadMoreEventlog_Small(ByVal Addr As UInteger) As Boolean
        If Not ReadWriteData(NorleNix.Common.ModAddr, PDU_Read, Addr, enum_MoreEventRecord_Small.总数) Then Return False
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
            .有功功率 = CStr(InData(enum_MoreEventRecord_Small.有功功率))
            .无功功率 = CStr(InData(enum_MoreEventRecord_Small.无功功率))
        End With
        Return True
    End Function

    ''' <summary>Empties the record list at MoreEventAddr (its count to 0).</summary>
    Public Function ClearMoreEvent() As Boolean
        If Not ReadWriteData(NorleNix.Common.ModAddr, PDU_Write_Register, MoreEventAddr, 0) Then Return False
        EventRecord = New _EventRecord() {}
        RaiseEvent Clear_Event()
        Return True
    End Function
#End Region

#Region "显示器"
    ''' <summary>
    ''' The start picture (NorleNix.Common.PicData, 272 x 480 words) to the display's flash at
    ''' StartPic_Addr with function 10.
    ''' </summary>
    Public Function WritePicture() As Boolean
        Dim bytes As New List(Of Byte)
        For y As Integer = 0 To NorleNix.Common.PicData.GetUpperBound(0)
            For x As Integer = 0 To NorleNix.Common.PicData.GetUpperBound(1)
                bytes.Add(CByte(NorleNix.Common.PicData(y, x) >> 8))
                bytes.Add(CByte(NorleNix.Common.PicData(y, x) And &HFF))
            Next
        Next
        Dim arr() As Byte = bytes.ToArray()
        For i As Integer = 0 To arr.Length - 1 Step 52 * 100
            Dim n As Integer = Math.Min(52 * 100, arr.Length - i)
            Dim part(n - 1) As Byte
            Array.Copy(arr, i, part, 0, n)
            If Not ReadWriteDataShow(0, 10, CULng(StartPic_Addr + i), CUShort(n), part, 90 * i \ arr.Length, 90 * (i + n) \ arr.Length) Then Return False
        Next
        Return True
    End Function

    ''' <summary>Reads the user texts (the string blocks) back from the display.</summary>
    Public Function ReadAllUnicode() As Boolean
        Return BigConfig_10000.ReadModValue(True) AndAlso BigConfig_20000.ReadModValue(True)
    End Function

    ''' <summary>Writes the language pack, the user texts of both string blocks, to the display.</summary>
    Public Function WriteZiKu() As Boolean
        Return BigConfig_10000.WriteConfig(0, 50, 0, True) AndAlso BigConfig_20000.WriteConfig(50, 50, 0, True)
    End Function

    ''' <summary>
    ''' Writes the characters the user texts need to the display: the string blocks with the
    ''' configuration write; All writes every word, not only the changed ones.
    ''' </summary>
    Public Function WriteFont(ByVal All As Boolean) As Boolean
        If All Then
            For Each cfg In BigConfig_10000.ConfigList.Concat(BigConfig_20000.ConfigList)
                cfg.ModValue = Not cfg.IndataValue
            Next
        End If
        Return WriteZiKu()
    End Function
#End Region

End Module

''' <summary>
''' One Modbus request and its reply over the link chosen, for HPM6 and HPM6-PPU alike (HPM6_PPU reaches
''' it through its reference to HPM6): the TCP client, or RTU frames over USB (ComStyle 2, one frame
''' a report of USB_HID_4000N) or on the serial port NorleNix.Common.COM.
''' </summary>
Public Module Mod_Frame

    ''' <summary>
    ''' The request of functions 9 and 10 as an RTU frame with room for the CRC: address, function,
    ''' the 32-bit memory address high byte first, then for 9 the control word, for 10 the byte
    ''' count and the bytes (ModbusTCP expects a reply of count + 13 bytes).
    ''' </summary>
    Public Function LongFrame(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As UShort, ByVal ByteDatas() As Byte) As Byte()
        Dim l As New List(Of Byte) From {Addr, FunNum, CByte((StartAddr >> 24) And &HFF), CByte((StartAddr >> 16) And &HFF),
                                         CByte((StartAddr >> 8) And &HFF), CByte(StartAddr And &HFF)}
        If FunNum = 10 Then
            l.Add(CByte(ByteDatas.Length))
            l.AddRange(ByteDatas)
        Else
            l.Add(CByte(DataLeng >> 8))
            l.Add(CByte(DataLeng And &HFF))
        End If
        l.Add(0)
        l.Add(0)
        Return l.ToArray()
    End Function

    ''' <summary>One request and its reply data (registers high byte first). Up to three attempts.</summary>
    Public Function OneFrame(ByVal Client As NorleNix.ModbusTCP, ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As UShort,
                             ByVal ByteDatas() As Byte, ByRef Reply() As Byte) As Boolean
        For attempt As Integer = 1 To 3
            ' USB once chosen (OpenCom drops the TCP client then).
            If NorleNix.Common.ComStyle = 2 Then
                If RtuFrame(True, Addr, FunNum, StartAddr, DataLeng, ByteDatas, Reply) Then Return True
            ElseIf Client IsNot Nothing Then
                If Not Client.Connected Then Return False
                Dim frame() As Byte = If(FunNum = 9 Or FunNum = 10, LongFrame(Addr, FunNum, StartAddr, DataLeng, ByteDatas), Nothing)
                Client.WriteAsyncData(StartAddr, DataLeng, FunNum, frame)
                Dim sw As Stopwatch = Stopwatch.StartNew()
                While Not Client.ReadSuccess AndAlso sw.ElapsedMilliseconds < 1000
                    Application.DoEvents()
                    Threading.Thread.Sleep(1)
                End While
                If Client.ReadSuccess Then
                    Reply = Client.ReadData
                    Return True
                End If
            ElseIf NorleNix.Common.COM IsNot Nothing AndAlso NorleNix.Common.COM.IsOpen Then
                If RtuFrame(False, Addr, FunNum, StartAddr, DataLeng, ByteDatas, Reply) Then Return True
            Else
                Return False
            End If
            Threading.Thread.Sleep(10)
        Next
        Return False
    End Function

    ''' <summary>
    ''' Modbus RTU on the USB link (one frame a report, USB_HID_4000N) or on the serial port: request
    ''' with CRC, reply checked by its CRC.
    ''' </summary>
    Private Function RtuFrame(ByVal Usb As Boolean, ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As UShort,
                              ByVal ByteDatas() As Byte, ByRef Reply() As Byte) As Boolean
        Dim tx() As Byte
        If FunNum = 9 Or FunNum = 10 Then
            tx = LongFrame(Addr, FunNum, StartAddr, DataLeng, ByteDatas)
        Else
            tx = New Byte() {Addr, FunNum, CByte((StartAddr >> 8) And &HFF), CByte(StartAddr And &HFF), CByte(DataLeng >> 8), CByte(DataLeng And &HFF), 0, 0}
        End If
        Crc(tx, tx.Length - 2)
        ' A read answers with its registers, every other function with 6 bytes of its request.
        Dim expect As Integer = If(FunNum = 3 Or FunNum = 4, DataLeng * 2 + 5, 8)
        Dim rx(expect - 1) As Byte
        Dim sw As Stopwatch = Stopwatch.StartNew()
        If Usb Then
            If USB_HID_4000N.WriteReport(tx) = 0 Then Return False
            Application.DoEvents()
            While Not USB_HID_4000N.ReadReport(rx)
                If sw.ElapsedMilliseconds > 1000 Then Return False
                Application.DoEvents()
            End While
        Else
            Dim port As SerialPort = NorleNix.Common.COM
            port.DiscardInBuffer()
            port.Write(tx, 0, tx.Length)
            Dim got As Integer = 0
            While got < expect AndAlso sw.ElapsedMilliseconds < 1000
                If port.BytesToRead > 0 Then
                    got += port.Read(rx, got, Math.Min(port.BytesToRead, expect - got))
                Else
                    Application.DoEvents()
                    Threading.Thread.Sleep(1)
                End If
            End While
            If got < expect Then Return False
        End If
        Dim chk() As Byte = CType(rx.Clone(), Byte())
        Crc(chk, expect - 2)
        If chk(expect - 2) <> rx(expect - 2) OrElse chk(expect - 1) <> rx(expect - 1) Then Return False
        Dim start As Integer = If(FunNum = 3 Or FunNum = 4, 3, 4)
        Reply = New Byte(expect - 2 - start - 1) {}
        Array.Copy(rx, start, Reply, 0, Reply.Length)
        Return True
    End Function

    ''' <summary>Writes the Modbus CRC-16 of the first Count bytes into the two bytes after them, low byte first.</summary>
    Private Sub Crc(ByVal Buf() As Byte, ByVal Count As Integer)
        NorleNix.Common.CRCL = &HFF
        NorleNix.Common.CRCH = &HFF
        For i As Integer = 0 To Count - 1
            NorleNix.Common.Calc_CRC(Buf(i))
        Next
        Buf(Count) = NorleNix.Common.CRCL
        Buf(Count + 1) = NorleNix.Common.CRCH
    End Sub
End Module
