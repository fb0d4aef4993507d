' Holds a block of consecutive 16-bit device registers starting at Addr, one Config per register,
' and moves their values between the device and memory. Each entry keeps three values: InitValue
' is the default, ModValue is the last value read from the device, and IndataValue is the value to
' write. ReadConfig and ReadModValue fetch the block through ReadWriteData or ReadWriteDataShow
' into the shared InData buffer and copy it into the entries. WriteConfig then writes back each
' entry whose IndataValue differs from ModValue, so a read should come first to make ModValue
' match the device. getCompare reports those same differing entries through the shared AddrValue,
' PCValue and CtrlValue lists.
Imports NorleNix

Public Class BigConfig
    Public Property Addr As UInt32   '大配置起始地址
    Public Property Name As String   '大配置名

    Private _ReadValue As Boolean
    Public Property IfRWValue As Boolean '是否读出来的值即为 写入默认值 或者 读出来的值与默认值不一样 False:一样; True:不一样
        Get
            Return _ReadValue
        End Get
        Set(value As Boolean)
            _ReadValue = value
        End Set
    End Property

    ''' <summary>
    ''' Index i in this list is register Addr + i, and fixed indexes used below (such as 36, 72 or
    ''' 228) are positions in this list.
    ''' </summary>
    Public Property ConfigList As New List(Of Config)   '小配置List

    ''' <summary>
    ''' InitValue must hold at least ConfigNum elements. All three values start equal, so no entry
    ''' counts as changed until it is edited. Example: Addr &amp;H2000 with ConfigNum 3 gives
    ''' addresses &amp;H2000 to &amp;H2002. Address is UInt16, so Addr + i above 65535 throws an
    ''' OverflowException on assignment.
    ''' </summary>
    Public Sub New(ByVal InitValue() As UInt16, ByVal BigConfigAddr As UInt32, ByVal ConfigNum As Short, ByVal _Name As String)
        Me.Addr = BigConfigAddr
        Me.Name = _Name
        For i As Integer = 0 To ConfigNum - 1
            Dim TempConfig As New Config
            TempConfig.InitValue = InitValue(i)
            TempConfig.IndataValue = InitValue(i)
            TempConfig.ModValue = InitValue(i)
            TempConfig.Address = Addr + i
            ConfigList.Add(TempConfig)
        Next
    End Sub

    '读取
    Public Function ReadConfig(Optional isShow As Boolean = False) As Boolean
        If ConfigList Is Nothing Then
            Return False
        End If

        ' ReadNum starts at the full list size, and the block and build checks below may lower it.
        ' Entries past ReadNum keep their old values.
        Dim ReadNum As Integer = ConfigList.Count

        ' For the 10000 and 20000 blocks, builds 6 and later read the whole list. Example: with
        ' MainBuild 5 and isShow False, ReadNum becomes 2550 here and then 170 below, so 170
        ' registers are read.
        If Me Is Define_HPM6.BigConfig_10000 Or Me Is Define_HPM6.BigConfig_20000 Then
            If MainBuild >= 6 Then  ' HPM6-10000, HPM6-20000 2014-10-25添加分组显示，重写了读取函数
            Else
                ReadNum = 2550  'HPM6 V25 2550个
            End If
        End If

        If Me Is BigConfig_1350 Then
            If MainBuild >= 7 Then ' HPM6-1350 C24用
            Else
                ReadNum = 221
            End If
        End If

        ' The show path returns here, so the 2700, 9500 and 170-count checks below apply only when
        ' isShow is False.
        If isShow Then
            If ReadWriteDataShow(ModAddr, PDU_Read, Addr, ReadNum) Then
                For i As Integer = 0 To ReadNum - 1
                    ' Both values take the device value, so the entry reads as unchanged and
                    ' WriteConfig will skip it.
                    ConfigList(i).IndataValue = InData(i)
                    ConfigList(i).ModValue = InData(i)
                Next
                Return True
            End If
            Return False
        End If

        '大备机 
        If Me Is BigConfig_2700 Then
            If MainBuild < 7 Then ' HPM6-2200
                ReadNum = 38
            End If
        End If

        If Me Is BigConfig_9500 Then
            If MainBuild < 7 Then  '只有MainBuild >7 时HPM6-9500才有这组小配置(560-735)
                ' On builds below 7 the 9500 block is skipped and reported as a success without
                ' touching the device.
                Return True
            End If
        End If

        If Me Is BigConfig_10000 Or Me Is BigConfig_20000 Then ' HPM6-10000,HPM6-2000
            If MainBuild < 6 Then
                ReadNum = 170  'HPM6 V21 170个
            End If
        End If

        ' InData is filled from index 0 with ReadNum registers starting at Addr.
        If ReadWriteData(ModAddr, PDU_Read, Addr, ReadNum) Then
            For i As Integer = 0 To ReadNum - 1
                ConfigList(i).IndataValue = InData(i)
                ConfigList(i).ModValue = InData(i)
            Next
            Return True
        Else
            Return False
        End If
    End Function

    '读取MV值
    Public Function ReadModValue(Optional ByVal iShow As Boolean = False) As Boolean
        ' Uses the same counts as ReadConfig but updates only ModValue, so pending edits in
        ' IndataValue still differ and will be written. Unlike ReadConfig, it has no 38-register
        ' cap for the 2700 block.
        If ConfigList Is Nothing Then
            Return False
        End If
        Dim ReadNum As Integer = ConfigList.Count
        If Me Is Define_HPM6.BigConfig_10000 Or Me Is Define_HPM6.BigConfig_20000 Then
            If MainBuild >= 6 Then  ' HPM6-10000, HPM6-20000 2014-10-25添加分组显示，重写了读取函数
            Else
                ReadNum = 2550  'HPM6 V25 2550个
            End If
        End If

        If Me Is BigConfig_1350 Then
            If MainBuild >= 7 Then ' HPM6-1350 C24用
            Else
                ReadNum = 221
            End If
        End If

        If iShow Then
            If ReadWriteDataShow(ModAddr, PDU_Read, Addr, ReadNum) Then
                For i As Integer = 0 To ReadNum - 1
                    ConfigList(i).ModValue = InData(i)
                Next

                If Me Is BigConfig_2700 Then
                    ' This needs at least 37 entries to have been read.
                    USBHost2700_D = ConfigList(36).ModValue
                End If
                Return True
            End If
            Return False
        End If

        '大备机 
        If Me Is BigConfig_9500 Then
            If MainBuild < 7 Then  '只有MainBuild >7 时HPM6-9500才有这组小配置(560-735)
                Return True
            End If
        End If

        If Me Is BigConfig_10000 Or Me Is BigConfig_20000 Then ' HPM6-10000,HPM6-20000
            If MainBuild < 6 Then
                ReadNum = 170  'HPM6 V21 170个
            End If
        End If

        If ReadWriteData(ModAddr, PDU_Read, Addr, ReadNum) Then
            For i As Integer = 0 To ReadNum - 1
                ConfigList(i).ModValue = InData(i)
            Next
            Return True
        Else
            Return False
        End If
    End Function

    '写入
    Public Function WriteConfig(ByVal BarValue As Byte, _
                                ByVal AvgBar As Byte, _
                                ByVal QXindex As Integer, _
                                Optional ByVal isShow As Boolean = False) As Boolean

        ' Each entry's share of the progress bar. Example: AvgBar 50 over 100 entries gives 0.5,
        ' so entry 40 sets the bar to BarValue + 20.
        Dim AvgBar1 As Double = AvgBar / ConfigList.Count
        Dim QXflag As Boolean = False
        ' Only entries whose IndataValue differs from ModValue are written. Continue For skips an
        ' entry and also skips its progress update at the bottom of the loop.
        For i As Int16 = 0 To ConfigList.Count - 1 Step 1
            If ConfigList(i).IndataValue <> ConfigList(i).ModValue Then
                '联机设置第26~37个参数不能修改
                If Me Is BigConfig_2700 Then
                    If i >= 25 And i <= 36 Then
                        Continue For
                    End If
                End If

                If Me Is BigConfig_1350 Then
                    If MainBuild >= 7 Then ' HPM6-1350 C24用
                    Else
                        If i >= 221 Then
                            Continue For
                        End If
                    End If
                End If

                If Me Is BigConfig_9500 Then '只有MainBuild >7 时HPM6-9500才有这组小配置(560-735)
                    If MainBuild < 7 Then
                        ' Exit For ends the loop, but the method still reaches the permission
                        ' notice and returns True.
                        Exit For
                    End If

                    ' In the 9500 block, entries 56–58, 59–61 and 62–64 are written only when the
                    ' engineer, technician or operator password flag is set. Entries 72–73 are
                    ' written only by SUPPER_MANAGER, and the write-permission checks below read
                    ' those two entries.
                    If Not IFWriteEngineerPassword Then
                        If i >= 56 And i <= 58 Then
                            Continue For
                        End If
                    End If
                    If Not IFWriteTechnicianPassword Then
                        If i >= 59 And i <= 61 Then
                            Continue For
                        End If
                    End If
                    If Not IFWriteOperatorPassword Then
                        If i >= 62 And i <= 64 Then
                            Continue For
                        End If
                    End If

                    If i >= 72 And i <= 73 Then
                        If UserQX = Qx.SUPPER_MANAGER Then

                        Else
                            Continue For
                        End If
                    End If
                End If

                ' The show path has no 2700 build cap and no QXindex permission checks. For every
                ' block, it skips entries 16–18 unless ComCmd.WriteMAC is set.
                If isShow Then
                    If Not CancelFlag Then

                        If (i = 16 Or i = 17 Or i = 18) And Not ComCmd.WriteMAC Then
                            Continue For
                        End If
                        ' Each changed register is written on its own with PDU_Write_Register to
                        ' unit address 0.
                        If Not ReadWriteDataShow(0, PDU_Write_Register, ConfigList(i).Address, ConfigList(i).IndataValue) Then
                            If MsgBox(Info(ParaSet_HPM6.info_Text.写入数据失败), MsgBoxStyle.Exclamation + MsgBoxStyle.RetryCancel) = MsgBoxResult.Retry Then
                                ' Decrementing i makes Next return to the same index, so Retry
                                ' resends that register. Cancel returns False, and registers
                                ' already written stay written.
                                i -= 1
                            Else
                                Return False
                            End If
                        End If
                    Else

                        ' A set CancelFlag stops the whole write, hides BtnCancel and returns
                        ' False.
                        BtnCancel.Visible = False
                        Return False
                    End If
                Else
                    '2013-10-11 增加防止HPM6-2700所配参数写权限控制
                    If Me Is BigConfig_2700 Then
                        If MainBuild < 7 Then ' HPM6-2200
                            ' &H26 is 38, the same cap ReadConfig uses for this block on builds
                            ' below 7.
                            If i >= &H26 Then ' 0x2025 ~ 之后的地址HPM6系统里面没有
                                Continue For
                            End If
                        End If
                    End If

                    ' Permission filtering happens only when QXindex > 0 and the user is
                    ' READ_WRITE_LIMIT or READ_LIMIT; other roles pass straight through. Every
                    ' entry skipped for permission sets QXflag, which triggers one notice at the
                    ' end.
                    If QXindex > 0 Then
                        If UserQX = Qx.READ_WRITE_LIMIT Then

                            ' If entry 72 of the 9500 block is not 1, every changed entry is
                            ' skipped for this role. Entry 73 plays the same role for READ_LIMIT.
                            If BigConfig_9500.ConfigList(72).IndataValue <> 1 Then
                                QXflag = True
                                Continue For
                            End If

                            If Me Is BigConfig_10000 Or Me Is BigConfig_20000 Then ' 2014-11-21添加HPM6-20000也使用高速二进制
                                ' One permission bit per entry is taken from word 228 + Int(i /
                                ' 240) of the 5000 block, at bit Int(i / 15) reduced by 16 while
                                ' above 16. Example: i = 500 gives word 230 and bit 33, then 17,
                                ' then 1, so bit 1 of that word must be 1.
                                Dim addr1 As Integer = Int(i / 240)
                                Dim CfgValue As UInt16 = BigConfig_5000.ConfigList(228 + addr1).IndataValue
                                Dim Tmp As Integer = Int(i / 15)
                                While (Tmp > 16)
                                    Tmp -= 16
                                End While

                                Dim QxValue As Integer
                                QxValue = CfgValue >> Tmp
                                QxValue = QxValue And &H1
                                If QxValue <> 1 Then
                                    QXflag = True
                                    Continue For
                                End If
                            Else
                                ' Other blocks defer to readLevel with the 5000 block and QXindex,
                                ' and a False result skips the entry.
                                If Not readLevel(Me, i, BigConfig_5000, QXindex) Then
                                    QXflag = True
                                    Continue For
                                End If
                            End If

                        ElseIf UserQX = Qx.READ_LIMIT Then
                            If BigConfig_9500.ConfigList(73).IndataValue <> 1 Then
                                QXflag = True
                                Continue For
                            End If

                            If Me Is BigConfig_10000 Or Me Is BigConfig_20000 Then
                                Dim addr1 As Integer = Int(i / 240)
                                ' Same bit lookup as above, but against the 5500 block.
                                Dim CfgValue As UInt16 = BigConfig_5500.ConfigList(228 + addr1).IndataValue
                                Dim Tmp As Integer = Int(i / 15)
                                While (Tmp > 16)
                                    Tmp -= 16
                                End While

                                Dim QxValue As Integer
                                QxValue = CfgValue >> Tmp
                                QxValue = QxValue And &H1
                                If QxValue <> 1 Then
                                    QXflag = True
                                    Continue For
                                End If
                            Else
                                If Not readLevel(Me, i, BigConfig_5500, QXindex) Then
                                    QXflag = True
                                    Continue For
                                End If
                            End If
                        End If
                    End If

                    If Not CancelFlag Then

                        '2014-11-21增加联机设置，可以不写入MAC ID，2可写
                        If Me Is BigConfig_2200 Then
                            ' In the 2200 block, entries 69–71 are skipped unless ComCmd.WriteMAC
                            ' is set.
                            If (i = 69 Or i = 70 Or i = 71) And Not ComCmd.WriteMAC Then
                                Continue For
                            End If
                        End If

                        If Not ReadWriteData(0, PDU_Write_Register, ConfigList(i).Address, ConfigList(i).IndataValue) Then
                            If MsgBox(Info(ParaSet_HPM6.info_Text.写入数据失败), MsgBoxStyle.Exclamation + MsgBoxStyle.RetryCancel) = MsgBoxResult.Retry Then
                                i -= 1
                            Else
                                Return False
                            End If
                        End If
                    Else

                        BtnCancel.Visible = False
                        Return False
                    End If
                End If
            End If
            NorleNix.Common.ProgressBar.Value = BarValue + Int(i * AvgBar1)
        Next
        ' The method still returns True when entries were skipped for permission; the message is
        ' only informational.
        If QXflag Then
            MsgBox(Info(ParaSet_HPM6.info_Text.权限不足有部分配置无权写入), MsgBoxStyle.Information, Info(ParaSet_HPM6.info_Text.提示))
        End If
        Return True
    End Function

    '初始值赋值
    Public Sub InitValue()
        ' Only IndataValue is reset, so every entry whose default differs from the last read value
        ' becomes pending for WriteConfig.
        For Each Config1 In ConfigList
            Config1.IndataValue = Config1.InitValue
        Next
    End Sub

    '前后数据有不一样的地方
    Public Function getCompare() As Integer
        ' Results are appended to the shared lists without clearing them, so they grow across
        ' calls unless the caller clears them. The count uses the same difference test as
        ' WriteConfig but ignores its filters.
        Dim compareNum As Integer = 0
        For Each cfg In ConfigList
            If cfg.IndataValue <> cfg.ModValue Then
                AddrValue.Add(cfg.Address)
                PCValue.Add(cfg.IndataValue)
                CtrlValue.Add(cfg.ModValue)
                compareNum += 1
            End If
        Next
        Return compareNum
    End Function

End Class

''' <summary>
''' One register of a block. Address is set from the block's start, and Name is not assigned in this
''' class.
''' </summary>
Public Class Config
    Public Property Name As String  '小配置名
    Public Property Address As UInt16  '小配置寄存器地址
    Public Property InitValue As UInt16  '初始配置值
    Public Property ModValue As UInt16  '修改后的配置值
    Public Property IndataValue As UInt16   '输入的值
End Class
