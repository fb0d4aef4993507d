''' <summary>
''' The PLC ladder editor of HPM6: the 16-byte rows of a page drawn as rungs and encoded back, the
''' pages of a program in one block, and the rule each editing dialog stores its values by.
''' </summary>
<Collection("HPM6 shared state")>
Public Class PLCTests

    Private Shared Sub Fresh()
        NorleNix.Common.Language = NorleNix.Common._Language.简体中文
        HPM6.Initvalue_HPM6.SetInitvalue()
        HPM6.Mod_PLCReadWrite.InitPLC()
        HPM6.PLC_Define.InitPLCAlarmStr()
    End Sub

    Private Shared Function Row(ByVal Kind As Byte, ByVal Code As Byte, ParamArray Data() As Byte) As Byte()
        Dim r(15) As Byte
        r(2) = Kind
        r(3) = Code
        Array.Copy(Data, 0, r, 4, Data.Length)
        Return r
    End Function

    Private Shared Function Ctl(Of T As Control)(ByVal Frm As Control, ByVal Name As String) As T
        Return CType(Frm.Controls.Find(Name, True)(0), T)
    End Function

    ''' <summary>
    ''' A label and a rung (flag AND (NOT counter OR timer) AND NOT instrument range, with a set-flag
    ''' output) drawn from their rows and encoded again by the editor give the same rows.
    ''' </summary>
    <Fact>
    Public Sub LadderRowsSurviveDrawingAndEncoding()
        Fresh()
        Dim Rows As New List(Of Byte()) From {
            Row(0, 1, 0, AscW("L"c), 0, AscW("1"c), 0, 32, 0, 32, 0, 32, 0, 32),
            Row(1, 0, 0, 3),
            Row(1, 1, 1, 2),
            Row(1, 4, 2, 4),
            Row(1, 6),
            Row(1, 3, 3, 6, 0, 5, &HE8, 3, 0, 0, &HD0, 7, 0, 0),
            Row(1, 8, 0, 7),
            Row(1, 9)}
        Dim Page(Rows.Count - 1, 15) As Byte
        For i As Integer = 0 To Rows.Count - 1
            Rows(i)(0) = CByte(i + 1)
            For j As Integer = 0 To 15
                Page(i, j) = Rows(i)(j)
            Next
        Next
        Dim Editor As HPM6.Frm_PLC = HPM6.Frm_PLC.DefaultInstance
        Try
            HPM6.PLC_Page_LogicData_List.Clear()
            HPM6.PLC_Page_LogicData_List.Add(Page)
            HPM6.PLC_Page_Current_PageNum = 0
            Editor.Show()
            Assert.Equal(2, Editor.FLPMain.Controls.Count)
            Dim Rung As Panel = Editor.FLPMain.Controls(1)
            Dim Info = HPM6.PLC_Information.FindInfoClass(Rung)
            Assert.Equal(3, Info.FirstLeafNode.RootNode.XMaxNums)
            Assert.Equal(2, Info.FirstLeafNode.RootNode.YMaxNums)
            Assert.Equal(1, Info.PLC_OUT_NodeList.Count)

            HPM6.ReadValueFlag = False
            Editor.Enabled = False
            Editor.Enabled = True
            Dim Again = HPM6.PLC_Page_LogicData_List(0)
            Assert.Equal(Page.GetLength(0), Again.GetLength(0))
            Assert.Equal(Page.Cast(Of Byte).ToArray(), Again.Cast(Of Byte).ToArray())
        Finally
            Editor.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copy on a rung's head takes the whole rung, as export does: a rung with 620 outputs copies
    ''' its 622 rows (condition, outputs, end).
    ''' </summary>
    <Fact>
    Public Sub CopyTakesARungOfMoreThan600Rows()
        Fresh()
        Dim Rows As New List(Of Byte()) From {Row(1, 0, 0, 3)}
        For k As Integer = 0 To 619
            Rows.Add(Row(1, 8, 0, CByte(k Mod 200)))
        Next
        Rows.Add(Row(1, 9))
        Dim Page(Rows.Count - 1, 15) As Byte
        For i As Integer = 0 To Rows.Count - 1
            Rows(i)(0) = CByte((i + 1) And &HFF)
            Rows(i)(1) = CByte((i + 1) >> 8)
            For j As Integer = 0 To 15
                Page(i, j) = Rows(i)(j)
            Next
        Next
        Dim Editor As HPM6.Frm_PLC = HPM6.Frm_PLC.DefaultInstance
        Try
            HPM6.PLC_Page_CopyPLC_Data = Nothing
            HPM6.PLC_Page_LogicData_List.Clear()
            HPM6.PLC_Page_LogicData_List.Add(Page)
            HPM6.PLC_Page_Current_PageNum = 0
            Editor.Show()
            Dim Rung As Panel = Editor.FLPMain.Controls(0)
            Dim Head = Rung.Controls.OfType(Of HPM6.PLC_User_Head)().Single()
            Head.tsmCopy.PerformClick()
            Assert.Equal(622, HPM6.PLC_Page_CopyPLC_Data.GetLength(0))
            Assert.Equal(Page.Cast(Of Byte).ToArray(), HPM6.PLC_Page_CopyPLC_Data.Cast(Of Byte).ToArray())
        Finally
            HPM6.PLC_Page_CopyPLC_Data = Nothing
            Editor.Close()
        End Try
    End Sub

    ''' <summary>Pages go out as one block, each page's last row marked C8 C8, and come back apart.</summary>
    <Fact>
    Public Sub PagesSplitAgainAtTheirMarks()
        Fresh()
        Dim P1(1, 15) As Byte, P2(0, 15) As Byte
        P1(0, 2) = 1 : P1(1, 3) = 9 : P2(0, 3) = 9 : P2(0, 4) = 5
        HPM6.PLC_Page_LogicData_List.AddRange({P1, Nothing, P2})
        Dim Block = HPM6.Mod_PLC_Page.GetSavePLCLogicData()
        Assert.Equal(4, HPM6.PLC_Count)
        Assert.Equal(4 * 16, Block.Length)
        HPM6.Mod_PLC_Page.SetPLC_Page_DataList(Block)
        Assert.Equal(2, HPM6.PLC_Page_LogicData_List.Count)
        Assert.Equal(New Byte() {&HC8, &HC8, 0, 9}, Enumerable.Range(0, 4).Select(Function(j) HPM6.PLC_Page_LogicData_List(0)(1, j)).ToArray())
        Assert.Equal(5, HPM6.PLC_Page_LogicData_List(1)(0, 4))
    End Sub

    ''' <summary>A counter's preset is stored low byte first at 2 * its index.</summary>
    <Fact>
    Public Sub CounterDialogStoresPresetsLowByteFirst()
        Fresh()
        Using Dlg As New HPM6.Frm_PLC_Counter
            Dlg.Show()
            Dlg.Controls.OfType(Of NumericUpDown)().ElementAt(1).Value = 300
            Dlg.Controls.OfType(Of Button)().First().PerformClick()
        End Using
        Assert.Equal(New Byte() {0, 0, 44, 1}, HPM6.PLC_Counter_Data.Take(4).ToArray())
    End Sub

    ''' <summary>Timers keep tenths (x10), except rows 11-20 of the first page, kept as shown.</summary>
    <Fact>
    Public Sub TimerDialogScalesAllButTheFirstPagesCountdowns()
        Fresh()
        Using Dlg As New HPM6.Frm_PLC_Timer
            Dlg.Show()
            Ctl(Of NumericUpDown)(Dlg, "NumericUpDown1").Value = 12.5D
            Ctl(Of NumericUpDown)(Dlg, "NumericUpDown11").Value = 300
            Ctl(Of Button)(Dlg, "Button1").PerformClick()
        End Using
        Assert.Equal(New Byte() {125, 0}, HPM6.PLC_Timer_Data.Take(2).ToArray())
        Assert.Equal(New Byte() {44, 1}, HPM6.PLC_Timer_Data.Skip(50).Take(2).ToArray())
    End Sub

    ''' <summary>A flag condition taken from the function outputs is stored as 500 + its index.</summary>
    <Fact>
    Public Sub ConditionDialogMarksFunctionOutputsFrom500()
        Fresh()
        Dim Node As New HPM6.PLC_Condition_Node
        Using Dlg As New HPM6.Frm_PLC_Condition
            Dlg.EditNode = Node
            Dlg.Show()
            Ctl(Of RadioButton)(Dlg, "RadioButton2").Checked = True
            Ctl(Of ComboBox)(Dlg, "Cbo_Source").SelectedIndex = 3
            Ctl(Of Button)(Dlg, "Btn_OK").PerformClick()
        End Using
        Assert.Equal(CUShort(503), Node.Source)
        Assert.Equal("功能函数4", Node.LblTop.Text)
    End Sub

    ''' <summary>Outputs show flags from 1 and store them from 0.</summary>
    <Fact>
    Public Sub OutputDialogStoresTheFlagFromZero()
        Fresh()
        Dim Node As New HPM6.PLC_OUT_Node
        Using Dlg As New HPM6.Frm_PLC_OUT
            Dlg.EditNode = Node
            Dlg.Show()
            Ctl(Of NumericUpDown)(Dlg, "Nud_Counter").Value = 5
            Ctl(Of Button)(Dlg, "Btn_OK").PerformClick()
        End Using
        Assert.Equal(HPM6.Enum_OutType.SetFlag, Node.OUTType)
        Assert.Equal(CUShort(4), Node.FlagValue)
    End Sub
    ''' <summary>
    ''' The program (two pages, a timer) written to the device with the configuration and read
    ''' back: the same pages and timer bytes.
    ''' </summary>
    <Fact>
    Public Sub ProgramGoesToTheDeviceAndComesBack()
        Fresh()
        NorleNix.Common.ProgressBar = New ToolStripProgressBar
        HPM6.MainBuild = 7
        Dim P1(1, 15) As Byte, P2(0, 15) As Byte
        P1(0, 2) = 1 : P1(0, 5) = 3 : P1(1, 2) = 1 : P1(1, 3) = 9
        P2(0, 2) = 1 : P2(0, 3) = 9
        HPM6.PLC_Page_LogicData_List.AddRange({P1, P2})
        HPM6.PLC_Timer_Data(5) = 125
        Dim Stand = HPM6Tests.StartDevice(New Device.Bank())
        Try
            Assert.True(HPM6.Mod_PLCReadWrite.WritePLCData())
            HPM6.Mod_PLCReadWrite.InitPLC()
            Assert.True(HPM6.Mod_PLCReadWrite.ReadPLCData())
        Finally
            HPM6Tests.StopDevice(Stand)
        End Try
        Assert.Equal(2, HPM6.PLC_Page_LogicData_List.Count)
        Assert.Equal(P1.Cast(Of Byte).ToArray(), HPM6.PLC_Page_LogicData_List(0).Cast(Of Byte).ToArray())
        Assert.Equal(P2.Cast(Of Byte).ToArray(), HPM6.PLC_Page_LogicData_List(1).Cast(Of Byte).ToArray())
        Assert.Equal(CByte(125), HPM6.PLC_Timer_Data(5))
    End Sub
    ''' <summary>
    ''' The debug view (the PLC debug node) has the cycle read the debug block at 6100 and lights a
    ''' flag's lamp for each bit set (bit j of word i is flag 16i+j+1); timers show tenths; a counter
    ''' word of 65535 shows the counter's preset.
    ''' </summary>
    <Fact>
    Public Sub DebugViewShowsTheDevicesFlags()
        Dim Contr = HPM6Tests.NewController()
        Dim Memory As New Device.Bank()
        Memory.Holding(173) = 7
        Memory.Holding(6100) = &H5
        Memory.Holding(6100 + 38) = 125
        Memory.Holding(6100 + 18) = 65535
        HPM6.PLC_Counter_Data(0) = 44 : HPM6.PLC_Counter_Data(1) = 1
        Dim Stand = HPM6Tests.StartDevice(Memory)
        Dim View As Form = Nothing
        Try
            Using tv As New TreeView
                Contr.LoadTree(tv)
                Contr.TreeViewEvents(New TreeViewEventArgs(tv.Nodes(1).Nodes(1)))
            End Using
            View = Application.OpenForms.OfType(Of HPM6.Frm_PLC_Monitor)().Single()
            Assert.True(NorleNix.Common.ComCmd.ReadPLCDebugData)
            HPM6Tests.Cycle(Contr, Function() HPM6.PLC_Debug_Data(0) = 5)
            Dim Until As Date = Now.AddMilliseconds(600)
            While Now < Until
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
            Dim Flags = Ctl(Of DataGridView)(View, "DGVFlag")
            Assert.Equal({1, 0, 1}, {CInt(Flags.Item(1, 0).Tag), CInt(Flags.Item(1, 1).Tag), CInt(Flags.Item(1, 2).Tag)})
            Assert.Equal("12.5", CStr(Ctl(Of DataGridView)(View, "DGVTimer").Item(2, 0).Value))
            Assert.Equal("300", Ctl(Of DataGridView)(View, "DGVCounter").Item(2, 0).Value)
        Finally
            If View IsNot Nothing Then View.Close()
            HPM6Tests.StopDevice(Stand)
        End Try
        Assert.False(NorleNix.Common.ComCmd.ReadPLCDebugData)
    End Sub
    ''' <summary>A function keeps its action at bytes 6-7 and its range at 4-5 of its 30-byte record.</summary>
    <Fact>
    Public Sub FunctionDialogStoresActionAndRangeCrossed()
        Fresh()
        Using Dlg As New HPM6.Frm_PLC_Function
            Dlg.Show()
            Dim Fun2 = Ctl(Of HPM6.UC_PLC_Function)(Dlg, "UC_PLC_Function2")
            Fun2.ComboBox3.SelectedIndex = 2
            Fun2.ComboBox4.SelectedIndex = 1
            Ctl(Of Button)(Dlg, "Button1").PerformClick()
        End Using
        Assert.Equal(New Byte() {1, 0, 2, 0}, HPM6.PLC_Function_Data.Skip(30 + 4).Take(4).ToArray())
    End Sub

    ''' <summary>A formula row keeps its operand kinds and values; add shows in function form.</summary>
    <Fact>
    Public Sub FormulaDialogSetsTheRow()
        Fresh()
        Dim Row As New HPM6.PLC_Variable With {.VarIndex = 0, .VarName = "X1"}
        HPM6.PLC_Variable.CurrentVar = Row
        Using Dlg As New HPM6.Frm_Variable
            Dlg.Show()
            Ctl(Of ComboBox)(Dlg, "ComboBox2").SelectedIndex = HPM6.Variable_Type.常量
            Ctl(Of ComboBox)(Dlg, "ComboBox1").Text = "5"
            Ctl(Of ComboBox)(Dlg, "ComboBox3").SelectedIndex = HPM6.Variable_Operator.加号
            Ctl(Of ComboBox)(Dlg, "ComboBox4").SelectedIndex = HPM6.Variable_Type.变量
            Ctl(Of ComboBox)(Dlg, "ComboBox5").SelectedIndex = 1
            Ctl(Of Button)(Dlg, "Btn_OK").PerformClick()
        End Using
        Assert.Equal(HPM6.Variable_Type.常量, Row.VarXType)
        Assert.Equal(5UI, Row.VarXConstValue)
        Assert.Equal(HPM6.Variable_Type.变量, Row.VarYType)
        Assert.Equal(CByte(1), Row.VarYVarIndex)
        Assert.Equal("X1 = ADD(5,X2)", Row.Label2.Text)
    End Sub

    ''' <summary>
    ''' A rung built on the page, shown as the main window shows it (an MDI child), is kept when
    ''' another node is chosen (Mono disposes an MDI child before its FormClosed).
    ''' </summary>
    <Fact>
    Public Sub RungStaysWhenThePageIsLeft()
        Dim Contr = HPM6Tests.NewController()
        NorleNix.Common.Frm_MDI = New Form With {.IsMdiContainer = True}
        NorleNix.Common.Frm_MDI.Show()
        Try
            Using tv As New TreeView
                Contr.LoadTree(tv)
                Contr.TreeViewEvents(New TreeViewEventArgs(tv.Nodes(0).Nodes(1)))
                HPM6.Frm_PLC.DefaultInstance.ToolStrip1.Items(0).PerformClick()
                Contr.TreeViewEvents(New TreeViewEventArgs(tv.Nodes(0).Nodes(0)))
            End Using
            Assert.NotNull(HPM6.PLC_Page_LogicData_List(0))
        Finally
            NorleNix.Common.Frm_MDI.Close()
            NorleNix.Common.Frm_MDI = New Form
        End Try
    End Sub

    ''' <summary>An HPM6-PPU controller as File → New makes it, with no page shown.</summary>
    Private Shared Function NewPPU() As HPM6_PPU.HPM6_PPU
        Fresh()
        NorleNix.Common.ProgressBar = New ToolStripProgressBar
        NorleNix.Common.fr = New Form
        Return New HPM6_PPU.HPM6_PPU("HPM6-PPU", True)
    End Function

    ''' <summary>HPM6-PPU: a file opened while the PLC page is shown shows its program there.</summary>
    <Fact>
    Public Sub OpenedProgramShowsOnThePPUsPLCPage()
        Dim Contr = NewPPU()
        Dim File As String = IO.Path.GetTempFileName()
        Dim P1(0, 15) As Byte
        P1(0, 2) = 1 : P1(0, 3) = 9
        Try
            HPM6.PLC_Page_LogicData_List.Add(P1)
            Assert.True(Contr.SaveFile(File))
            HPM6.Mod_PLCReadWrite.InitPLC()
            Using tv As New TreeView
                Contr.LoadTree(tv)
                Contr.TreeViewEvents(New TreeViewEventArgs(tv.Nodes.Find("PLC", True)(0)))
            End Using
            Assert.True(Contr.LoadFile(File))
            Assert.Equal(P1.Cast(Of Byte).ToArray(), HPM6.PLC_Page_LogicData_List(0).Cast(Of Byte).ToArray())
        Finally
            NorleNix.Common.fr.Close()
            IO.File.Delete(File)
        End Try
    End Sub

    ''' <summary>Moving a page right moves its name with it.</summary>
    <Fact>
    Public Sub PageNameMovesWithItsPage()
        Fresh()
        Dim P1(0, 15) As Byte, P2(0, 15) As Byte
        P1(0, 3) = 9 : P2(0, 3) = 9 : P2(0, 4) = 5
        HPM6.PLC_Page_LogicData_List.AddRange({P1, P2})
        HPM6.PLC_Page_TabName_List = New List(Of String) From {"A", "B"}
        HPM6.PLC_Page_Current_PageNum = 0
        Dim Editor As HPM6.Frm_PLC = HPM6.Frm_PLC.DefaultInstance
        Try
            Editor.Show()
            Editor.tsmMoveRight.PerformClick()
            Assert.Equal({"1 B", "2 A"}, Editor.TabControl1.TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray())
            Assert.Equal({"B", "A"}, HPM6.PLC_Page_TabName_List)
            Assert.Equal(CByte(5), HPM6.PLC_Page_LogicData_List(0)(0, 4))
        Finally
            Editor.Close()
        End Try
    End Sub

    ''' <summary>
    ''' HPM6-PPU's real-time communication rows go to the device at their address with the PLC,
    ''' come back with it, and stay in the configuration file.
    ''' </summary>
    <Fact>
    Public Sub CommRTRowsGoToTheDeviceComeBackAndStayInTheFile()
        Dim Contr = NewPPU()
        Dim Rows = HPM6.PLC_CommRT_Data
        Rows(0) = &H34 : Rows(1) = &H12 : Rows(439) = 7
        Dim Memory As New Device.Bank()
        Dim Stand = HPM6Tests.StartDevice(Memory)
        Dim File As String = IO.Path.GetTempFileName()
        Try
            Assert.True(HPM6_PPU.Mod_PLCReadWrite.WritePLCData())
            Assert.Equal(CByte(&H12), Memory.FlashByte(&H81801A7UI))
            Array.Clear(Rows, 0, Rows.Length)
            Assert.True(HPM6_PPU.Mod_PLCReadWrite.ReadPLCData())
            Assert.Equal(New Byte() {&H34, &H12, 7}, {Rows(0), Rows(1), Rows(439)})
            Assert.True(Contr.SaveFile(File))
            Contr = NewPPU()
            Assert.Equal(CByte(0), HPM6.PLC_CommRT_Data(0))
            Assert.True(Contr.LoadFile(File))
            Assert.Equal(New Byte() {&H34, &H12, 7}, {HPM6.PLC_CommRT_Data(0), HPM6.PLC_CommRT_Data(1), HPM6.PLC_CommRT_Data(439)})
        Finally
            HPM6Tests.StopDevice(Stand)
            IO.File.Delete(File)
        End Try
    End Sub
End Class
