' Keeps the module's character tables in step with the text held in configuration blocks, and
' sends glyph data to the device through ReadWriteDataShow. Strings move between .NET text and
' word or byte arrays as zero-padded UTF-8. addUnicode collects code points outside the built-in
' ranges into Unicode_New, and WriteFont turns them into a glyph image plus a code table.
' ReadAllUnicode reloads the normal, new and custom tables, whose counts sit in words 0–2 at
' Unicode_New_Addr; WriteFont, WriteZiKu and RestoreStandardCharDB write those same count words.
' Each area write sends command 9 with &H0, then &H1, then command 10 with the data, then command
' 9 with &H2.
Imports NorleNix

Module Mod_WriteFont
    ''' <summary>
    ''' Word address of the normal code table; ReadAllUnicode reads Num_Nrl codes from here.
    ''' </summary>
    Public Const Unicode_Normal_Addr As ULong = 35000
    ''' <summary>
    ''' Header address: words 30000, 30001 and 30002 hold the normal, new and custom counts, and the
    ''' new-character codes start 4 words later at 30004.
    ''' </summary>
    Public Const Unicode_New_Addr As ULong = 30000
    ''' <summary>
    ''' Word address of the custom-library code table; ReadAllUnicode reads it and WriteZiKu writes
    ''' it.
    ''' </summary>
    Public Const Unicode_ZiKu_Addr As ULong = 32000
    ''' <summary>
    ''' Every Contr list is cleared and refilled by ReadAllUnicode, and the other methods read them
    ''' to decide which codes are already on the module.
    ''' </summary>
    Public Unicode_Contr_Normal As New List(Of UInt16) 'PDF 默认原字库
    Public Unicode_Contr_New As New List(Of UInt16) '控制自动修改的
    ''' <summary>
    ''' Rebuilt on each WriteFont call; addUnicode appends codes in first-seen order and skips any
    ''' code already here or in Unicode_Contr_Normal.
    ''' </summary>
    Public Unicode_New As New List(Of UInt16) '合并所有新加入的字符
    Public Unicode_Contr_ZiKu As New List(Of UInt16) '自定义字库字符
    ''' <summary>
    ''' WriteZiKu stores this list as the custom table, so the caller must fill it and set
    ''' Flag_WriteNewZiKu before calling.
    ''' </summary>
    Public Unicode_ZiKu_New As New List(Of UInt16) '自定义字库新加入的字库

    ''' <summary>
    ''' WriteZiKu turns each string into one NUL-terminated UTF-8 entry, with a 4-byte address in
    ''' the table it sends to &amp;H8160000.
    ''' </summary>
    Public ZiKu_StrList As New List(Of String)

    ''' <summary>
    ''' Reads up to Length words from Config.ConfigList starting at Start, takes two bytes from each
    ''' (low byte first on little-endian hosts) and decodes them as trimmed UTF-8. Example: the
    ''' words &amp;H4241 and &amp;H0043 give bytes 41 42 43, which decode to "ABC"; the zero high
    ''' byte of the second word ends the read. A zero low byte ends the read before that word is
    ''' used, even when its high byte is set.
    ''' </summary>
    Public Function stringFromConfig(ByRef Config As BigConfig, Start As Short, Optional Length As Short = 15,
                                 Optional fromModValue As Boolean = False) As String
        Dim myString = "" '组成一个字符串

        Dim bytStrList As New List(Of Byte)
        Dim temp As UInt16
        Dim tmpStrBytes() As Byte
        For i = 0 To Length - 1
            If fromModValue Then
                temp = Config.ConfigList(Start + i).ModValue
            Else
                temp = Config.ConfigList(Start + i).IndataValue
            End If
            tmpStrBytes = BitConverter.GetBytes(temp)
            If tmpStrBytes(0) = 0 Then
                Exit For
            End If
            If tmpStrBytes(1) = 0 Then
                bytStrList.Add(tmpStrBytes(0))
                Exit For
            End If
            bytStrList.AddRange(tmpStrBytes)
        Next
        Dim utf As New System.Text.UTF8Encoding
        myString = utf.GetString(bytStrList.ToArray())
        myString = myString.Trim

        Return myString
    End Function
    ''' <summary>
    ''' Counterpart of stringFromConfig that writes str as UTF-8 into Length IndataValue words,
    ''' padded with zeros. A character is added only while the total stays below Length*2 bytes, so
    ''' at least one zero byte always remains. With Length 15 at most 29 bytes are kept: a 3-byte
    ''' character arriving after 27 bytes (27+3=30) is dropped, and so is everything after it.
    ''' </summary>
    Public Sub string2Config(str As String, ByRef Config As BigConfig, Start As Short, Optional Length As Short = 15)
        If str Is Nothing Then Exit Sub
        str = str.Trim
        Dim bytstrList As New List(Of Byte)
        Dim utf As New System.Text.UTF8Encoding

        ' Mid is 1-based and works on UTF-16 units, so each pass encodes one unit.
        For j As UInt16 = 1 To str.Length
            Dim word As String = Mid(str, j, 1)
            Dim strCode() As Byte = utf.GetBytes(word)
            If strCode.Length + bytstrList.Count >= Length * 2 Then
                Exit For '都是用下划线来填充的
            End If
            bytstrList.AddRange(strCode)
        Next
        ' Pads to exactly Length*2 bytes so the ToUInt16 loop can read every pair; after 29 bytes,
        ' k runs from 30 to 30 and adds one zero.
        For k As UInt16 = bytstrList.Count + 1 To Length * 2
            bytstrList.Add(0)
        Next
        For i = 0 To Length - 1
            ' Joins bytes 2i and 2i+1 into one word, in the same byte order GetBytes used when
            ' reading.
            Config.ConfigList(Start + i).IndataValue = BitConverter.ToUInt16(bytstrList.ToArray(), i * 2)
        Next
    End Sub
    '从PLC中读取字符串
    Public Function stringFromConfig_PLC(Start As Short, Pdata() As Byte, Optional Length As Short = 20) As String
        Dim myString = "" '组成一个字符串

        Dim bytStrList As New List(Of Byte)
        Dim myByte As Byte
        For i = 0 To Length - 1
            myByte = Pdata(Start + i)
            If myByte = 0 Then
                Exit For
            End If
            bytStrList.Add(myByte)
        Next
        Dim utf As New System.Text.UTF8Encoding
        myString = utf.GetString(bytStrList.ToArray())
        myString = myString.Trim
        Return myString
    End Function
    ''==========通过PLC写到模块,(ASCII字符数组)有效长度为Length,
    Public Sub string2Config_PLC(str As String, Start As Short, Pdata() As Byte, Optional Length As Short = 20)
        If str Is Nothing Then Exit Sub
        str = str.Trim
        Dim bytstrList As New List(Of Byte)
        Dim utf As New System.Text.UTF8Encoding

        For j As UInt16 = 1 To str.Length
            Dim word As String = Mid(str, j, 1)
            Dim strCode() As Byte = utf.GetBytes(word)
            If strCode.Length + bytstrList.Count >= Length Then
                Exit For '都是用下划线来填充的
            End If
            bytstrList.AddRange(strCode)
        Next
        For k As UInt16 = bytstrList.Count + 1 To Length
            bytstrList.Add(0)
        Next
        For i = 0 To Length - 1
            Pdata(Start + i) = bytstrList(i)
        Next
    End Sub
    ''' <summary>
    ''' addUnicode sets this when a string holds a code missing from both device tables; WriteFont
    ''' clears it first and returns early if it stays False.
    ''' </summary>
    Public Flag_WriteNewWord As Boolean
    Public Flag_WriteNewZiKu As Boolean
    ''' <summary>
    ''' Scans each UTF-16 unit of the trimmed text and skips the units PDFix_Char accepts. The flag
    ''' and the list use different checks. A code already in Unicode_Contr_New is still added to
    ''' Unicode_New but does not set Flag_WriteNewWord, so strings made only of such codes leave
    ''' WriteFont with nothing to send. Example: a code &amp;H4E2D absent from both tables sets the
    ''' flag and is appended once, however often it repeats.
    ''' </summary>
    Public Sub addUnicode(str As String)
        If str Is Nothing Then Exit Sub
        If str.Length = 0 Then Exit Sub
        str = str.Trim
        Dim tmpUshort As UInt16
        Dim i As Integer
        For i = 0 To str.Length - 1
            tmpUshort = AscW(str(i))
            If PDFix_Char(tmpUshort) Then Continue For
            If (tmpUshort > 255) And (Unicode_Contr_Normal.IndexOf(tmpUshort) < 0) And (Unicode_Contr_New.IndexOf(tmpUshort) < 0) Then
                Flag_WriteNewWord = True
            End If
            If (tmpUshort > 255) And (Unicode_Contr_Normal.IndexOf(tmpUshort) < 0) And (Unicode_New.IndexOf(tmpUshort) < 0) Then
                Unicode_New.Add(tmpUshort)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns True for code points 0–255 and for the ranges &amp;H0400–&amp;H052F,
    ''' &amp;H0590–&amp;H05FF, &amp;H0600–&amp;H06FF, &amp;H0750–&amp;H077F, &amp;H0E00–&amp;H0E7F,
    ''' &amp;HFB50–&amp;HFDFF and &amp;HFE70–&amp;HFEFF, so addUnicode never collects these codes.
    ''' Example: 1500 (&amp;H05DC) matches the 1424–1535 test and returns True, while 20013
    ''' (&amp;H4E2D) falls through to False.
    ''' </summary>
    Public Function PDFix_Char(tmpUshort As UInt16) As Boolean
        If tmpUshort >= 0 And tmpUshort <= 255 Then
            Return True
        ElseIf tmpUshort >= 3584 And tmpUshort <= 3711 Then
            Return True
        ElseIf tmpUshort >= 1024 And tmpUshort <= 1327 Then
            Return True
        ElseIf tmpUshort >= 1424 And tmpUshort <= 1535 Then
            Return True
        ElseIf tmpUshort >= 1536 And tmpUshort <= 1791 Then
            Return True
        ElseIf tmpUshort >= 1872 And tmpUshort <= 1919 Then
            Return True
        ElseIf tmpUshort >= 64336 And tmpUshort <= 65023 Then
            Return True
        ElseIf tmpUshort >= 65136 And tmpUshort <= 65279 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Builds the glyph image at &amp;H8140000 and, outside restore mode, replaces the
    ''' new-character table. With False, it gathers codes from the configured strings and does
    ''' nothing if none are new. With True, it resends glyphs for the codes listed in
    ''' Unicode_Contr_New and Unicode_Contr_ZiKu, so ReadAllUnicode must run first. Returns False on
    ''' a failed transfer or any exception, and True otherwise, including when nothing is sent.
    ''' </summary>
    Public Function WriteFont(Optional isRestoreStandardCharDB As Boolean = False) As Boolean
        Try
            Dim CharDBData() As Byte
            Dim sendData() As Byte
            Dim strWord As String = ""
            Unicode_New.Clear()
            Flag_WriteNewWord = False
            If Not isRestoreStandardCharDB Then
                AddStrtoUnicode() '将所有的字符串都放到
            Else
                Flag_WriteNewWord = True   '恢复缺省字库，需要重新写普通字库
                Unicode_New.AddRange(Unicode_Contr_New)
                Unicode_New.AddRange(Unicode_Contr_ZiKu)
            End If
            If Flag_WriteNewWord = False Then Return True
            Dim pDDfList As New List(Of UInt16)
            If Not isRestoreStandardCharDB Then '恢复普通字库的话，所有字符都是写入到自定义地址的，和自定义字库的位置一样
                '1  Unicode_New 的内容        
                If Unicode_Contr_ZiKu.Count > 0 Then
                    ' The glyph set is the custom-library codes plus any new codes not among them.
                    ' GetRange copies the list, so Unicode_New keeps its first-seen order.
                    pDDfList = Unicode_Contr_ZiKu.GetRange(0, Unicode_Contr_ZiKu.Count)  'pDDfList维护总共的字符,需要与 Unicode_New去重写入
                    ' 将Unicode_New 和 Unicode_Contr_ZiKu 去重
                    For Each currentUnicode As UInt16 In Unicode_New '与Unicode_Contr_ZiKu重复的去掉
                        If pDDfList.IndexOf(currentUnicode) < 0 Then
                            pDDfList.Add(currentUnicode)
                        End If
                    Next
                Else
                    pDDfList = Unicode_New.GetRange(0, Unicode_New.Count)
                End If
            Else
                ' pDDfList is now the same list object as Unicode_New, so the Sort below also
                ' reorders Unicode_New. An empty list returns True with no device traffic.
                pDDfList = Unicode_New
                If pDDfList.Count = 0 Then Return True
            End If
            pDDfList.Sort() '排
            Dim findFont As New List(Of FontEntity)
            findFont = FontUtil.findFontChar(pDDfList)
            ' When no glyphs are found, nothing is written and the tables stay as they were, yet
            ' the call still reports success.
            If findFont.Count = 0 Then
                Return True
            End If
            CharDBData = FontUtil.generate(findFont, &H8140000)
            ' Each failed step returns False at once, and any steps already sent stay applied.
            If Not ReadWriteDataShow(0, 9, &H8140000, &H0, Nothing, 0, 10) Then Return False
            Threading.Thread.Sleep(50)

            If Not ReadWriteDataShow(0, 9, &H8140000, &H1, Nothing, 10, 30) Then Return False
            Threading.Thread.Sleep(250)
            ' Sizes the buffer, zero-filled, to the next multiple of 32 above the data length.
            ' Example: 100 bytes give 100+28 = 128, and an exact multiple such as 64 gets a
            ' further 32, giving 96.
            ReDim sendData(CharDBData.Length + (32 - (CharDBData.Length Mod 32)) - 1)
            For i = 0 To CharDBData.Length - 1
                sendData(i) = CharDBData(i)
            Next

            If Not ReadWriteDataShow(0, 10, &H8140000, sendData.Length, sendData, 30, 80) Then Return False
            Threading.Thread.Sleep(50)
            If Not ReadWriteDataShow(0, 9, &H8140000, &H2, Nothing) Then Return False
            If Not isRestoreStandardCharDB Then
                Threading.Thread.Sleep(10)
                ' The table written is Unicode_New in first-seen order, holding only the newly
                ' found codes. It replaces what ReadAllUnicode loads into Unicode_Contr_New.
                CharDBData = FontUtil.UshortListToBytes(Unicode_New, True) '字库信息 更新Unicode_New的表
                ' 30001 is Unicode_New_Addr+1, the word ReadAllUnicode reads as Num_New, and 30004
                ' is where it reads those codes.
                If Not ReadWriteDataShow(0, 6, CType(30001, ULong), Unicode_New.Count, Nothing, 80, 90) Then Return False

                ReDim sendData(CharDBData.Length + (32 - (CharDBData.Length Mod 32)) - 1)
                For i = 0 To CharDBData.Length - 1
                    sendData(i) = CharDBData(i)
                Next
                If Not ReadWriteDataShow(0, 10, CType(30004, ULong), sendData.Length, sendData, 90, 100) Then Return False

                Common.ComCmd.ReadUnicode = True

            End If

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the 4-word header at Unicode_New_Addr, then each table whose count is above zero, and
    ''' rebuilds the three Contr lists and the display strings. Every read overwrites InData, so
    ''' each table is copied out before the next read. A failed read returns False: the list being
    ''' read has already been cleared, and the later lists keep their old contents.
    ''' </summary>
    Public Function ReadAllUnicode() As Boolean
        If ReadWriteDataShow(Common.ModAddr, 3, Unicode_New_Addr, 4) = False Then Return False
        Dim Num_Nrl, Num_New, Num_ZiKu As UInt16
        Num_Nrl = InData(0)
        Num_New = InData(1)
        Num_ZiKu = InData(2)

        Unicode_Contr_Normal.Clear()
        If Num_Nrl > 0 Then
            If ReadWriteDataShow(Common.ModAddr, 3, Unicode_Normal_Addr, Num_Nrl) = False Then Return False
            Unicode_Contr_Normal.AddRange(InData)
        End If
        Dim myblock As String = ""

        StrWord = ""
        StrWordUcode = ""

        For k As Integer = 0 To Unicode_Contr_Normal.Count - 1
            ' Adding &H10000 forces a five-digit hex string, so Mid from position 2 yields four
            ' zero-padded digits. Example: &H41 becomes "10041" and then "0041", and &H4E2D
            ' becomes "4E2D".
            myblock = Mid(Hex(Unicode_Contr_Normal(k) + &H10000), 2, 4)
            StrWordUcode = StrWordUcode & myblock
            StrWord = StrWord & ChrW(CInt("&h" & myblock))
        Next
        Unicode_Contr_New.Clear()
        If Num_New > 0 Then
            If ReadWriteDataShow(Common.ModAddr, 3, Unicode_New_Addr + 4, Num_New) = False Then Return False
            Unicode_Contr_New.AddRange(InData)
        End If

        myblock = ""

        MenuString = ""
        OtherStrWordUcode = ""

        For k As Integer = 0 To Unicode_Contr_New.Count - 1
            myblock = Mid(Hex(Unicode_Contr_New(k) + &H10000), 2, 4)
            OtherStrWordUcode = OtherStrWordUcode & myblock
            MenuString = MenuString & ChrW(CInt("&h" & myblock))
        Next
        Dim strEstination As String = ""
        For Each currBlock As UInt16 In Unicode_Contr_New
            strEstination = strEstination & ChrW(CType(currBlock, Integer))
        Next
        Unicode_Contr_ZiKu.Clear()
        If Num_ZiKu > 0 Then  '用户自定义的部分字库
            If ReadWriteDataShow(Common.ModAddr, 3, Unicode_ZiKu_Addr, Num_ZiKu) = False Then Return False
            Unicode_Contr_ZiKu.AddRange(InData)
            Dim tempStr = ""
            For k As Integer = 0 To Unicode_Contr_ZiKu.Count - 1
                myblock = Mid(Hex(Unicode_Contr_ZiKu(k) + &H10000), 2, 4)
                ' Custom-library codes are appended after the new-character codes, so
                ' OtherStrWordUcode covers both tables.
                OtherStrWordUcode = OtherStrWordUcode & myblock
                tempStr = tempStr & ChrW(CInt("&h" & myblock))
            Next
        End If

        Return True
    End Function


    ''' <summary>
    ''' Writes ZiKu_StrList to &amp;H8160000 as a table of 4-byte addresses followed by the
    ''' NUL-terminated UTF-8 strings they point to. When Flag_WriteNewZiKu is set, it also rebuilds
    ''' the glyph image at &amp;H8140000 and stores Unicode_ZiKu_New as the custom table, using the
    ''' header layout ReadAllUnicode reads. Returns False on a failed step or any exception.
    ''' </summary>
    Public Function WriteZiKu() As Boolean
        Dim CharDBData() As Byte
        Dim sendData() As Byte
        Try
            Dim strAddr_start As UInt32 = &H8160000
            Dim datatmp As New List(Of Byte)

            Dim dataBycode As New List(Of Byte)
            Dim utf As New System.Text.UTF8Encoding
            ' The first string starts right after the table. Example: for "AB" and one 3-byte
            ' character, the table takes 8 bytes, the two entries are &H8160008 and &H816000B, and
            ' the block totals 8+3+4 = 15 bytes, padded to 32.
            strAddr_start = strAddr_start + ZiKu_StrList.Count * 4
            Dim tmpZikuAddr As UInt32 = strAddr_start
            For Each ZiKu As String In ZiKu_StrList
                Dim strcode() As Byte = utf.GetBytes(ZiKu.Trim)
                dataBycode.AddRange(strcode) '将字符串放到一起
                dataBycode.Add(&H0)

                ' BitConverter gives the address in machine byte order, low byte first on
                ' little-endian hosts.
                Dim tmp As Byte() = BitConverter.GetBytes(tmpZikuAddr)
                datatmp.AddRange(tmp)
                '加入自定义字库的部分
                tmpZikuAddr = tmpZikuAddr + strcode.Length + 1

            Next
            'StrAddr表放到最前面

            If Not ReadWriteDataShow(0, 9, &H8160000, &H0, Nothing, 5, 10) Then Return False
            Threading.Thread.Sleep(50)

            If Not ReadWriteDataShow(0, 9, &H8160000, &H1, Nothing, 10, 15) Then Return False
            Threading.Thread.Sleep(250)
            '开始计算字库的字库长度
            datatmp.AddRange(dataBycode)
            ReDim sendData(datatmp.Count + (32 - (datatmp.Count Mod 32)) - 1)
            For i = 0 To datatmp.Count - 1
                sendData(i) = datatmp(i)
            Next
            If Not ReadWriteDataShow(0, 10, &H8160000, sendData.Length, sendData, 15, 60) Then Return False
            Threading.Thread.Sleep(50)

            Threading.Thread.Sleep(50)
            If Not ReadWriteDataShow(0, 9, &H8160000, &H2, Nothing) Then Return False

            If Flag_WriteNewZiKu Then
                Dim myString As String = ""
                Dim Zikumu As New List(Of UInt16)
                ' The image is rebuilt at the same &H8140000 address that WriteFont uses, so the
                ' set also takes in the Unicode_Contr_New codes; only this copy is sorted.
                Zikumu = Unicode_ZiKu_New.GetRange(0, Unicode_ZiKu_New.Count)
                If Unicode_Contr_New.Count > 0 Then
                    For Each currentUnicode As UInt16 In Unicode_Contr_New '与Unicode_Contr_ZiKu重复的去掉
                        If Zikumu.IndexOf(currentUnicode) < 0 Then
                            Zikumu.Add(currentUnicode)
                        End If
                    Next
                End If
                Zikumu.Sort()
                Dim findFont As New List(Of FontEntity)
                findFont = FontUtil.findFontChar(Zikumu)
                ' Returning here still reports success, with the string table already written but
                ' the glyphs and custom table unchanged.
                If findFont.Count = 0 Then
                    Return True
                End If
                CharDBData = FontUtil.generate(findFont, &H8140000)
                If Not ReadWriteDataShow(0, 9, &H8140000, &H0, Nothing, 60, 65) Then Return False
                Threading.Thread.Sleep(50)

                If Not ReadWriteDataShow(0, 9, &H8140000, &H1, Nothing, 65, 70) Then Return False
                Threading.Thread.Sleep(250)
                ReDim sendData(CharDBData.Length + (32 - (CharDBData.Length Mod 32)) - 1)
                For i = 0 To CharDBData.Length - 1
                    sendData(i) = CharDBData(i)
                Next

                If Not ReadWriteDataShow(0, 10, &H8140000, sendData.Length, sendData, 70, 90) Then Return False
                Threading.Thread.Sleep(50)
                If Not ReadWriteDataShow(0, 9, &H8140000, &H2, Nothing) Then Return False


                Threading.Thread.Sleep(10)
                CharDBData = FontUtil.UshortListToBytes(Unicode_ZiKu_New, True) '字库信息 更新Unicode_New的表
                ' 30002 is the Num_ZiKu word of the header, and the list is sent to
                ' Unicode_ZiKu_Addr in its unsorted order.
                If Not ReadWriteDataShow(0, 6, CType(30002, ULong), Unicode_ZiKu_New.Count, Nothing) Then Return False

                ReDim sendData(CharDBData.Length + (32 - (CharDBData.Length Mod 32)) - 1)
                For i = 0 To CharDBData.Length - 1
                    sendData(i) = CharDBData(i)
                Next
                If Not ReadWriteDataShow(0, 10, Unicode_ZiKu_Addr, sendData.Length, sendData, 90, 100) Then Return False

                Common.ComCmd.ReadUnicode = True


            End If

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    '把字符串从内存写到模块
    Private Sub AddStrtoUnicode()
        '将所有的字符串都放到
        For i As Integer = 0 To 169
            ' Feeds 170 strings of 15 words each (offsets 0, 15, ... 2535) through addUnicode. It
            ' reads IndataValue from BigConfig_20000 when the language is 简体中文 and from
            ' BigConfig_10000 otherwise.
            If Common.Language = Common._Language.简体中文 Then
                addUnicode(stringFromConfig(BigConfig_20000, CType(i * 15, Short), 15))
            Else
                addUnicode(stringFromConfig(BigConfig_10000, CType(i * 15, Short), 15))
            End If
        Next
    End Sub
    '恢复字库2012
    Public Sub RestoreCharDB()
        ' Reloads the tables, resends glyphs through WriteFont(True) without rewriting the tables,
        ' then reloads again. The first reload is needed because restore mode builds its glyph
        ' list from Unicode_Contr_New and Unicode_Contr_ZiKu.
        Common.ProgressBar.Value = 10
        Common.ProgressBar.Visible = True

        If ReadAllUnicode() Then
        Else
            ' A failed read sets WorkNum to 0 and returns without a message.
            Define_HPM6_PPU.WorkNum = 0
            Exit Sub
        End If

        If Not WriteFont(True) Then

            WorkNum = 0
            Common.ProgressBar.Visible = False
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
            Exit Sub
        End If
        Common.ProgressBar.Value = 90
        If ReadAllUnicode() Then
        Else
            Define_HPM6_PPU.WorkNum = 0
            Exit Sub
        End If

        Common.ProgressBar.Visible = False
        MsgBox(Info(ParaSet_HPM6_PPU.info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
    End Sub
    '恢复字库2012
    Public Sub RestoreStandardCharDB()
        ' _False clears the restore request and reports failure, _NewParaSet clears it and returns
        ' quietly, and any other result goes ahead.
        Select Case ReadModulePassword()
            Case ReadPWResult._False
                ComCmd_Loc.RestoreStandardCharDB = False
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))

            Case ReadPWResult._NewParaSet
                ComCmd_Loc.RestoreStandardCharDB = False
                Exit Sub
            Case Else
                Common.ProgressBar.Value = 0
                Common.ProgressBar.Visible = True
                ' Runs the command-9 steps &H0, &H1 and &H2 on &H8010000 with no data block in
                ' between.
                If ReadWriteDataShow(0, 9, &H8010000, &H0, Nothing, 0, 10) = False Then
                    WorkNum = 0
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                    Exit Sub
                End If
                Threading.Thread.Sleep(50)
                If ReadWriteDataShow(0, 9, &H8010000, &H1, Nothing, 10, 30) = False Then
                    WorkNum = 0
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                    Exit Sub
                End If
                Threading.Thread.Sleep(50)
                If ReadWriteDataShow(0, 9, &H8010000, &H2, Nothing, 30, 60) = False Then
                    WorkNum = 0
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                    Exit Sub
                End If
                ' Zeroing 30001 and 30002 empties the new and custom counts, so the ReadAllUnicode
                ' below loads empty Unicode_Contr_New and Unicode_Contr_ZiKu lists; the normal
                ' count at 30000 is left as it is.
                If ReadWriteDataShow(0, 6, CType(30001, ULong), &H0, Nothing, 60, 80) = False Then
                    WorkNum = 0
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                    Exit Sub
                End If
                If ReadWriteDataShow(0, 6, CType(30002, ULong), &H0, Nothing, 80, 90) = False Then
                    WorkNum = 0
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                    Exit Sub
                End If
                If Not ReadAllUnicode() Then WorkNum = 0 : Exit Sub
                Common.ProgressBar.Value = 100
                Common.ProgressBar.Visible = False
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Select

    End Sub
End Module
