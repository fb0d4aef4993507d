' Keeps a block of 16-bit registers at consecutive addresses, and each register holds three
' values: an initial value, a local value that gets written out, and the value last read back. The
' constructor fills all three from one array. ReadConfig and ReadModValue do one function-3 block
' read of the whole block and take the results from InData. WriteConfig sends each register whose
' local value differs from its read-back value as a separate function-6 write. getCompare reports
' those differences, and InitValue resets the local values.
Imports NorleNix.Common
Public Class BigConfig
    Dim _Addr As UInt32
    Dim _Name As String
    Dim _ReadValue As Boolean
    Dim _ConfigList As List(Of Config) = New List(Of Config)
    Public Property Addr() As UInt32
        Get
            Return _Addr
        End Get
        Set(ByVal value As UInt32)
            _Addr = value
        End Set
    End Property
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property
    Public Property IfRWValue() As Boolean
        Get
            Return _ReadValue
        End Get
        Set(ByVal value As Boolean)
            _ReadValue = value
        End Set
    End Property
    Public Property ConfigList() As List(Of Config)
        Get
            Return _ConfigList
        End Get
        Set(ByVal value As List(Of Config))
            _ConfigList = value
        End Set
    End Property
    ''' <summary>
    ''' InitValue needs at least ConfigNum entries; a ConfigNum of zero or less leaves the list
    ''' empty. The parameter _Name hides the field, so Name receives the argument. Addresses run
    ''' upward from BigConfigAddr, e.g. 2700 with three entries gives 2700, 2701 and 2702, and each
    ''' is converted into the UInt16 Address.
    ''' </summary>
    Public Sub New(ByVal InitValue() As UInt16, ByVal BigConfigAddr As UInt32, _
                          ByVal ConfigNum As Int16, ByVal _Name As String)
        Dim i As Integer
        Dim m_para As Config

        Addr = BigConfigAddr
        Name = _Name
        For i = 0 To ConfigNum - 1
            m_para = New Config
            m_para.InitValue = InitValue(i)
            m_para.IndataValue = InitValue(i)
            m_para.ModValue = InitValue(i)
            m_para.Address = Addr + i
            ConfigList.Add(m_para)
        Next
    End Sub
    ''' <summary>
    ''' Overwrites both the local value and the read-back value, so local edits are lost and every
    ''' entry compares equal afterwards. On a failed read the list is left unchanged. isShow only
    ''' chooses the Show variant of the helper.
    ''' </summary>
    Public Function ReadConfig(Optional isShow As Boolean = False) As Boolean
        Dim i As Integer
        If ConfigList Is Nothing Then Return False
        If isShow Then
            If ReadWriteDataShow(ModAddr, 3, Addr, ConfigList.Count) Then
                For i = 0 To ConfigList.Count - 1
                    ConfigList(i).IndataValue = InData(i)
                    ConfigList(i).ModValue = InData(i)
                Next
                Return True
            Else
                Return False
            End If
        Else
            If ReadWriteData(ModAddr, 3, Addr, ConfigList.Count) Then
                For i = 0 To ConfigList.Count - 1
                    ConfigList(i).IndataValue = InData(i)
                    ConfigList(i).ModValue = InData(i)
                Next
                Return True
            Else
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' Updates only the read-back value and keeps local edits, so later calls to getCompare and
    ''' WriteConfig see any differences.
    ''' </summary>
    Public Function ReadModValue(Optional ByVal iShow As Boolean = False) As Boolean
        Dim i As Integer
        If ConfigList Is Nothing Then Return False

        If iShow Then
            If ReadWriteDataShow(ModAddr, 3, Addr, ConfigList.Count) Then
                For i = 0 To ConfigList.Count - 1
                    ConfigList(i).ModValue = InData(i)
                Next
                ' Only the Show path copies entry 36 of the BigConfig_2700 instance, so that list
                ' must hold at least 37 entries.
                If Me Is BigConfig_2700 Then
                    USBHost2700_D = ConfigList(36).ModValue
                End If
                Return True
            Else
                Return False
            End If
        Else
            If ReadWriteData(ModAddr, 3, Addr, ConfigList.Count) Then
                For i = 0 To ConfigList.Count - 1
                    ConfigList(i).ModValue = InData(i)
                Next
                Return True
            Else
                Return False
            End If

        End If
    End Function
    Public Function WriteConfig(ByVal BarValue As Byte, ByVal AvgBar As Byte, ByVal QXindex As Integer, _
                                Optional ByVal isShow As Boolean = False) As Boolean
        ' Each entry's share of the AvgBar progress span, e.g. AvgBar 10 over 40 entries gives
        ' 0.25.
        Dim bar_value As Double = AvgBar / ConfigList.Count
        ' i is decremented on retry, so the following Next lands on the same entry again.
        Dim i As Int16
        Dim ckhj As UInt16
        Dim BB As Integer
        Dim kgms As Integer
        Dim kgwz As Integer
        For i = 0 To ConfigList.Count - 1
            ' Unchanged entries skip every check below and go straight to the progress update.
            If ConfigList(i).IndataValue <> ConfigList(i).ModValue Then
                If Me Is BigConfig_2700 Then
                    ' Entries 25 to 36 of the 2700 block are never written, on either path.
                    If i >= 25 And i <= 36 Then
                        Continue For
                    End If
                End If
                If Me Is BigConfig_9500 Then
                    ' On builds below 11, the jump goes to the progress line, so no changed entry
                    ' of the 9500 block is written.
                    If MainBuild < 11 Then
                        GoTo 1
                    End If
                    ' Each group of three entries is written only when its matching flag is set.
                    If IFWriteEngineerPassword = False Then
                        If i >= 56 And i <= 58 Then
                            Continue For
                        End If
                    End If
                    If IFWriteTechnicianPassword = False Then
                        If i >= 59 And i <= 61 Then
                            Continue For
                        End If
                    End If
                    If IFWriteOperatorPassword = False Then
                        If i >= 62 And i <= 64 Then
                            Continue For
                        End If
                    End If
                    ' Entries 72 and 73 are written only when UserQX is 9.
                    If i >= 72 And i <= 73 Then
                        If UserQX = 9 Then

                        Else
                            Continue For
                        End If
                    End If
                End If

                If isShow Then
                    ' CancelFlag is checked before each write. Once it is set, the method hides
                    ' BtnCancel and returns False, and entries already written stay written.
                    If CancelFlag = False Then
                        ' On the Show path, entries 16 to 18 of any block are skipped unless
                        ' ComCmd.WriteMAC is set.
                        If ((i = 16) Or (i = 17) Or (i = 18)) And ComCmd.WriteMAC = False Then
                            Continue For
                        End If
                        ' Writes the local value to the entry's own address. Retry repeats the
                        ' same entry through the i -= 1 above. Cancel returns False.
                        If ReadWriteDataShow(0, 6, ConfigList(i).Address, ConfigList(i).IndataValue) = False Then
                            If MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.RetryCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Retry Then
                                i -= 1
                            Else
                                Return False
                            End If
                        End If
                    Else
                        BtnCancel.Visible = False
                        Return False
                    End If
                Else
                    ' On the plain path, the 2700 block writes only up to entry 37 when MainBuild
                    ' is below 11.
                    If Me Is BigConfig_2700 Then
                        If MainBuild < 11 Then
                            If i > 37 Then
                                Continue For
                            End If
                        End If

                    End If
                    ' A positive QXindex with UserQX 2 or 1 makes each write depend on a switch
                    ' word: entry 72 or entry 73 of the 9500 block must equal 1.
                    If QXindex > 0 Then
                        If UserQX = 2 Then
                            If Not BigConfig_9500.ConfigList(72).IndataValue = 1 Then
                                Continue For
                            End If
                            If Me Is BigConfig_10000 Or Me Is BigConfig_20000 Then
                                ' For the 10000 and 20000 blocks, the mask word is entry 228 +
                                ' Int(i/240) of the 5000 block, and the bit is Int(i/15), reduced
                                ' by 16 while above 16. For i = 300 that is word 229, bit 20 minus
                                ' 16 = 4.
                                kgms = Int(i / 240)
                                ckhj = BigConfig_5000.ConfigList(228 + kgms).IndataValue
                                kgwz = Int(i / 15)
                                While kgwz > 16
                                    kgwz -= 16
                                End While
                                ' The shift is done before the And, so this tests the single bit
                                ' at position kgwz.
                                BB = ckhj >> (kgwz) And &H1
                                If Not (BB = 1) Then Continue For
                            Else
                                ' Other blocks pass the decision to readLevel with the 5000 block
                                ' and QXindex.
                                If Not readLevel(Me, i, BigConfig_5000, QXindex) Then Continue For
                            End If

                        End If
                        If UserQX = 1 Then
                            If Not BigConfig_9500.ConfigList(73).IndataValue = 1 Then
                                Continue For
                            End If
                            If Me Is BigConfig_10000 Or Me Is BigConfig_20000 Then
                                kgms = Int(i / 240)
                                ' Same lookup as above, but the mask words come from the 5500
                                ' block.
                                ckhj = BigConfig_5500.ConfigList(228 + kgms).IndataValue
                                kgwz = Int(i / 15)
                                While kgwz > 16
                                    kgwz -= 16
                                End While
                                BB = ckhj >> (kgwz) And &H1
                                If Not (BB = 1) Then Continue For
                            Else
                                If Not readLevel(Me, i, BigConfig_5500, QXindex) Then Continue For

                            End If
                        End If
                    End If
                    If CancelFlag = False Then
                        ' On the plain path, entries 69 to 71 of the 2200 block are skipped unless
                        ' ComCmd.WriteMAC is set.
                        If Me Is BigConfig_2200 Then
                            If ((i = 69) Or (i = 70) Or (i = 71)) And ComCmd.WriteMAC = False Then
                                Continue For
                            End If
                        End If
                        ' Same retry and cancel handling as the Show path.
                        If ReadWriteData(0, 6, ConfigList(i).Address, ConfigList(i).IndataValue) = False Then
                            If MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.RetryCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Retry Then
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
1:          ProgressBar.Value = BarValue + Int(i * bar_value)
        Next
        Return True
    End Function
    '设置所有参数的值为初始值
    Public Sub InitValue()
        ' ModValue is left alone, so any entry whose initial value differs from its read-back
        ' value becomes a pending write.
        For Each i In ConfigList
            i.IndataValue = i.InitValue
        Next
    End Sub
    ''' <summary>
    ''' Appends the address, local value and read-back value of each differing entry to the shared
    ''' lists without clearing them. Calls for several blocks therefore accumulate, but the return
    ''' value counts this block only.
    ''' </summary>
    Public Function getCompare() As Integer
        Dim i As Integer = 0
        For Each m_para In ConfigList
            If m_para.IndataValue <> m_para.ModValue Then
                AddrValue.Add(m_para.Address)
                PCValue.Add(m_para.IndataValue)
                CtrlValue.Add(m_para.ModValue)
                i += 1
            End If
        Next
        Return i
    End Function
End Class
''' <summary>
''' One register. IndataValue is the value WriteConfig sends, ModValue holds the last value read,
''' and the two are compared to find pending writes.
''' </summary>
Public Class Config
    '每一个配置的描述，地址，初始值
    Dim _Name As String
    Dim _Address As UInt16
    Dim _InitValue As UInt16
    Dim _ModValue As UInt16
    Dim _IndataValue As UInt16

    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property
    Public Property Address() As UInt16
        Get
            Return _Address
        End Get
        Set(ByVal value As UInt16)
            _Address = value
        End Set
    End Property
    Public Property InitValue() As UInt16
        Get
            Return _InitValue
        End Get
        Set(ByVal value As UInt16)
            _InitValue = value
        End Set
    End Property
    Public Property ModValue() As UInt16
        Get
            Return _ModValue
        End Get
        Set(ByVal value As UInt16)
            _ModValue = value
        End Set
    End Property
    Public Property IndataValue() As UInt16
        Get
            Return _IndataValue
        End Get
        Set(ByVal value As UInt16)
            _IndataValue = value
        End Set
    End Property

End Class
