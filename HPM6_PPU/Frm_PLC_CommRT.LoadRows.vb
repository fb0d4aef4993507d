Partial Public Class Frm_PLC_CommRT

    ''' <summary>The PLC variables a row can take (X1 to X40, as Frm_Variable lists them).</summary>
    Private ReadOnly Str_XVar() As String = Enumerable.Range(1, 40).Select(Function(i) "X" & i).ToArray()

    ''' <summary>
    ''' Builds the row arrays from the controls' places (the designer's numbering is not row order):
    ''' on the first page each row holds the ID, Data1 with its type, Data2 with its type; on the
    ''' second page R1-R40 run down the columns. Then fills the type lists, shows PLC_CommRT_Data
    ''' (the layout Button1_Click writes) and joins the rows' handlers.
    ''' </summary>
    Private Sub Frm_PLC_CommRT_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Linguister()
        Dim byRow = Function(p As Control, t As Type) p.Controls.Cast(Of Control)().Where(Function(c) t.IsInstanceOfType(c)).OrderBy(Function(c) c.Top).ThenBy(Function(c) c.Left).ToList()
        IDs = byRow(Panel2, GetType(NumericUpDown)).Cast(Of NumericUpDown)().ToArray()
        Dim cbs = byRow(Panel2, GetType(ComboBox)).Cast(Of ComboBox)().ToList()
        ' Each row: Data1, type of Data1, Data2, type of Data2 (left to right).
        data1 = Enumerable.Range(0, 20).Select(Function(r) cbs(r * 4)).ToArray()
        type1 = Enumerable.Range(0, 20).Select(Function(r) cbs(r * 4 + 1)).ToArray()
        data2 = Enumerable.Range(0, 20).Select(Function(r) cbs(r * 4 + 2)).ToArray()
        type2 = Enumerable.Range(0, 20).Select(Function(r) cbs(r * 4 + 3)).ToArray()
        RIDs = Panel3.Controls.OfType(Of NumericUpDown)().OrderBy(Function(c) c.Left).ThenBy(Function(c) c.Top).ToArray()

        For i As Integer = 0 To 19
            type1(i).DropDownStyle = ComboBoxStyle.DropDownList
            type2(i).DropDownStyle = ComboBoxStyle.DropDownList
            AddComboItem(type1(i), Str_VarType_C, Str_VarType_TW, Str_VarType_E)
            AddComboItem(type2(i), Str_VarType_C, Str_VarType_TW, Str_VarType_E)
            Dim b As Integer = i * 14
            IDs(i).Value = Math.Min(BitConverter.ToUInt32(PLC_CommRT_Data, b), IDs(i).Maximum)
            LastSelect1(i) = Decode(b + 4)
            LastSelect2(i) = Decode(b + 9)
            AddHandler type1(i).SelectedIndexChanged, AddressOf ComboBox2_SelectedIndexChanged
            AddHandler data1(i).SelectedIndexChanged, AddressOf ComboBox1_SelectedIndexChanged
            AddHandler data1(i).KeyPress, AddressOf ComboBox1_KeyPress
            AddHandler type2(i).SelectedIndexChanged, AddressOf ComboBox4_SelectedIndexChanged
            AddHandler data2(i).SelectedIndexChanged, AddressOf ComboBox3_SelectedIndexChanged
            AddHandler data2(i).KeyPress, AddressOf ComboBox4_KeyPress
        Next
        For i As Integer = 0 To RIDs.Length - 1
            RIDs(i).Value = Math.Min(BitConverter.ToUInt32(PLC_CommRT_Data, 280 + i * 4), RIDs(i).Maximum)
        Next
        IsLoad = True
        For i As Integer = 0 To 19
            ' Setting the type shows the row's data list and its remembered choice.
            type1(i).SelectedIndex = Math.Min(CInt(PLC_CommRT_Data(i * 14 + 4)), 4)
            type2(i).SelectedIndex = Math.Min(CInt(PLC_CommRT_Data(i * 14 + 9)), 4)
        Next
    End Sub

    ''' <summary>One value as Button1_Click stores it: its type at Start, then up to four bytes.</summary>
    Private Function Decode(ByVal Start As Integer) As _LastSelect
        Dim s As New _LastSelect
        Dim w As UInt16 = BitConverter.ToUInt16(PLC_CommRT_Data, Start + 1)
        Select Case PLC_CommRT_Data(Start)
            Case 0 : s.VarXIndex = If((w And &HFF) < Str_XVar.Length, CByte(w And &HFF), CByte(0))
            Case 1 : s.VarXConstValue = BitConverter.ToUInt32(PLC_CommRT_Data, Start + 1)
            Case 2 : s.VarXMeasureIndex = If(w < Str_Instrument_HGM9420N_C.Length, w, 0)
            Case 3 : s.VarXParameterAddress = w
            Case 4 : s.VarXCommRTIndex = If(w < Str_CommRT.Length, w, 0)
        End Select
        Return s
    End Function
End Class
