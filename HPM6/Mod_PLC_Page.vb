Imports System.Xml
Public Module Mod_PLC_Page
    ''' <summary>
    ''' Marker written into bytes 0 and 1 of the last row of each page; SetPLC_Page_DataList ends a
    ''' page at any row that starts with two of these bytes.
    ''' </summary>
    Public Const PLC_Page_SplitPage_Flag As Byte = &HC8
    ''' <summary>
    ''' One entry per page, each a rows-by-16 byte array; GetSavePLCLogicData flattens them in list
    ''' order and SetPLC_Page_DataList rebuilds them.
    ''' </summary>
    Public PLC_Page_LogicData_List As New List(Of Byte(,))
    Public PLC_Page_Current_PageNum As Integer = 0
    Public PLC_ObjList As New List(Of Control)
    Public PLC_Page_CopyPLC_Data As Byte(,)
    Public OpenNewPlcFlag As Boolean = False
    Public PLC_Page_TabName_List As New List(Of String)
    Public Flag_Sum_old As Integer = 40
    Public Timer_Sum_old As Integer = 20
    Public Function_Sum_old As Integer = 20
    Public Flag_Sum_new As Integer = 288
    Public Timer_Sum_new As Integer = 80
    Public Function_Sum_new As Integer = 50

    ''' <summary>
    ''' Flattens all pages row by row into one byte array and sets PLC_Count to the number of
    ''' 16-byte rows it holds, trailer included; returns Nothing when no page has rows.
    ''' </summary>
    Function GetSavePLCLogicData() As Byte()
        PLC_Count = 0
        Dim byList As New List(Of Byte)
        If PLC_Page_LogicData_List.Count > 0 Then
            For Each d In PLC_Page_LogicData_List
                If d IsNot Nothing Then
                    PLC_Count += d.GetLength(0)
                    ' Overwrites the first two bytes of each page's last row in the stored array
                    ' itself, so that row marks the page boundary on reload.
                    d(d.GetUpperBound(0), 0) = PLC_Page_SplitPage_Flag
                    d(d.GetUpperBound(0), 1) = PLC_Page_SplitPage_Flag
                    ' For Each on a two-dimensional array walks it row by row, so the 16 bytes of
                    ' each row stay together in the output.
                    For Each e As Byte In d
                        byList.Add(e)
                    Next
                End If
            Next
        End If
        If PLC_Count > 0 Then
            ' Adds a trailer row holding the row count low byte first and then the value 3. For
            ' example, pages of 3 and 2 rows give PLC_Count 6, trailer bytes 6, 0, 3 and thirteen
            ' zeros, and a 96-byte result.
            PLC_Count += 1
            Dim PLC_Add(0, 15) As Byte
            byList.Add((PLC_Count) And &HFF) 'Lo
            byList.Add((PLC_Count) >> 8)   'Hi
            byList.Add(3) 'Priolevel
            For i = 3 To 15
                byList.Add(0)
            Next
            Return byList.ToArray
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' Cuts byArr into PLC_Count rows of 16 bytes and groups them into pages, ending a page after
    ''' each row that starts with two split flags; PLC_Count must be set first and byArr must hold
    ''' at least PLC_Count*16 bytes.
    ''' </summary>
    Public Sub SetPLC_Page_DataList(ByVal byArr As Byte())

        PLC_Page_LogicData_List.Clear()
        Dim PLC_Page_DataList As New List(Of Byte())
        For K As Integer = 0 To PLC_Count - 1
            Dim tmp(15) As Byte
            For I As Integer = 0 To 15
                tmp(I) = byArr(K * 16 + I)
            Next
            PLC_Page_DataList.Add(tmp)
            ' The marker row is kept as the page's last row, matching what GetSavePLCLogicData
            ' wrote.
            If (tmp(0) = &HC8) And (tmp(1) = &HC8) Then
                Dim tmppage(PLC_Page_DataList.Count - 1, 15) As Byte
                For J = 0 To tmppage.GetLength(0) - 1
                    For I = 0 To 15
                        tmppage(J, I) = PLC_Page_DataList(J)(I)
                    Next
                Next
                PLC_Page_LogicData_List.Add(tmppage)
                PLC_Page_DataList.Clear()
            End If
        Next
        ' When any page was found, rows after the last marker, such as the trailer row, are
        ' dropped; with no marker at all every row becomes a single page.
        If PLC_Page_LogicData_List.Count = 0 Then
            Dim tmppage(PLC_Page_DataList.Count - 1, 15) As Byte
            For J = 0 To tmppage.GetLength(0) - 1
                For I = 0 To 15
                    tmppage(J, I) = PLC_Page_DataList(J)(I)
                Next
            Next
            PLC_Page_LogicData_List.Add(tmppage)
        End If
        Exit Sub

    End Sub
    ''' <summary>
    ''' Writes the PLC under root as LoadPLCConfig reads it: //Timer, //Counter, //Fun and //CommRT
    ''' (the real-time communication rows) with one Value a byte, //PLC/Amount (the row count),
    ''' //PLC/Data (the rows of every page) and //PLC/TabName (the page names).
    ''' </summary>
    Public Sub SavePLCConfig(ByVal xd As XmlDocument, ByVal root As XmlElement)
        Dim put = Sub(parent As XmlElement, name As String, data As IEnumerable)
                      Dim el As XmlElement = xd.CreateElement(name)
                      For Each b In data
                          CType(el.AppendChild(xd.CreateElement("V")), XmlElement).SetAttribute("Value", CStr(b))
                      Next
                      parent.AppendChild(el)
                  End Sub
        put(root, "Timer", PLC_Timer_Data)
        put(root, "Counter", PLC_Counter_Data)
        put(root, "Fun", PLC_Function_Data)
        put(root, "CommRT", PLC_CommRT_Data)
        ' GetSavePLCLogicData must run before Amount is written, since it sets PLC_Count; Amount
        ' therefore counts the trailer row and Data holds Amount*16 values.
        Dim rows() As Byte = GetSavePLCLogicData()
        Dim p As XmlElement = xd.CreateElement("PLC")
        root.AppendChild(p)
        CType(p.AppendChild(xd.CreateElement("Amount")), XmlElement).SetAttribute("Value", CStr(If(rows Is Nothing, 0, PLC_Count)))
        put(p, "Data", If(rows, New Byte() {}))
        put(p, "TabName", PLC_Page_TabName_List)
    End Sub
    ''' <summary>
    ''' Reads the nodes SavePLCConfig writes, filling each array by index in document order; a
    ''' missing Timer, Counter, Fun or CommRT node leaves that array unchanged.
    ''' </summary>
    Public Sub LoadPLCConfig(xmlDoc As XmlDocument)
        Dim node As XmlNode
        Dim strTmp As String = ""
        Dim count As Integer = 0
        node = xmlDoc.SelectSingleNode("//Timer")
        If Not node Is Nothing Then
            For Each childnode1 As XmlNode In node.ChildNodes
                PLC_Timer_Data(count) = Val(childnode1.Attributes("Value").Value)
                count += 1
            Next
        End If
        count = 0
        node = xmlDoc.SelectSingleNode("//Counter")
        If Not node Is Nothing Then
            For Each childnode1 As XmlNode In node.ChildNodes
                PLC_Counter_Data(count) = Val(childnode1.Attributes("Value").Value)
                count += 1
            Next
        End If
        count = 0
        node = xmlDoc.SelectSingleNode("//Fun")
        If Not node Is Nothing Then
            For Each childnode1 As XmlNode In node.ChildNodes
                strTmp = childnode1.Attributes("Value").Value
                PLC_Function_Data(count) = Val(strTmp)
                count += 1
            Next
        End If
        node = xmlDoc.SelectSingleNode("//CommRT")
        If Not node Is Nothing Then
            ' Only as many CommRT values as both the node and the array hold are copied.
            For i As Integer = 0 To Math.Min(node.ChildNodes.Count, PLC_CommRT_Data.Length) - 1
                PLC_CommRT_Data(i) = Val(node.ChildNodes(i).Attributes("Value").Value)
            Next
        End If

        ' Reset first so that a file without an Amount node loads no rows.
        PLC_Count = 0
        node = xmlDoc.SelectSingleNode("//PLC/Amount")
        If Not node Is Nothing Then
            strTmp = Val(node.Attributes("Value").Value)
            PLC_Count = Val(strTmp)
        End If
        ' Without a Data node or with Amount 0, the page list is left as it was before the load.
        node = xmlDoc.SelectSingleNode("//PLC/Data")
        If Not node Is Nothing Then
            If PLC_Count > 0 Then
                ' Values beyond Amount*16 are ignored and missing ones stay zero, so
                ' SetPLC_Page_DataList always gets exactly the length it reads.
                Dim arrTmp(PLC_Count * 16 - 1) As Byte
                count = 0
                For Each childnode1 As XmlNode In node.ChildNodes
                    strTmp = Val(childnode1.Attributes("Value").Value)
                    If (count = arrTmp.Length) Or (count > arrTmp.Length) Then
                        Exit For
                    Else
                        arrTmp(count) = Val(strTmp)
                        count += 1
                    End If
                Next
                SetPLC_Page_DataList(arrTmp)
            End If

        End If


        node = xmlDoc.SelectSingleNode("//PLC/TabName")
        PLC_Page_TabName_List.Clear()
        If Not node Is Nothing Then
            For Each childnode1 As XmlNode In node.ChildNodes
                PLC_Page_TabName_List.Add(childnode1.Attributes("Value").Value)
            Next
        End If

        ' Set only after every part has been read.
        OpenNewPlcFlag = True
    End Sub
    ''' <summary>
    ''' Counts rows over all pages, each page's marker row included; above 1600 rows it shows a
    ''' message and returns False.
    ''' </summary>
    Public Function CheckPLCNodeNum() As Boolean

        Dim tmp As Integer
        For Each d In PLC_Page_LogicData_List
            If d IsNot Nothing Then
                tmp += d.GetLength(0)
            End If
        Next
        If tmp > 1600 Then
            MsgBox(Common_HPM6.Info(ParaSet_HPM6.info_Text.PLC节点数量超限), MsgBoxStyle.Information, Common_HPM6.Info(ParaSet_HPM6.info_Text.提示))
            Return False
        End If
        Return True
    End Function
End Module
