' Edits one PLC_Variable of the form Z = X operator Y, taken from the shared
' PLC_Variable.CurrentVar. Load copies the variable into the controls, and ComboBox2 and ComboBox4
' pick the kind of X and Y. Their handlers rebuild ComboBox1 and ComboBox5 for the chosen kind.
' The LastSelect cache holds the last value entered for each kind of each operand, so switching
' kind and back restores it; the edit handlers keep it current only after IsLoad is set. OK writes
' the controls back to the variable and rewrites its Label2 caption, while Cancel closes without
' writing.
Imports NorleNix.Common

Public Class Frm_Variable
    ''' <summary>
    ''' Per-operand cache with one slot for each kind of operand. Nothing resets it, so it starts
    ''' all zero and a kind not loaded from the variable opens at list index 0 or value 0. Constants
    ''' are held as UInt32 and parameter addresses as UInt16, matching the clamps in the text
    ''' handlers.
    ''' </summary>
    Private Structure _LastSelect
        Dim VarXConstValue As UInt32
        Dim VarXIndex As Byte
        Dim VarXMeasureIndex As UInt16
        Dim VarXParameterAddress As UInt16
        Dim VarXCommRTIndex As UInt16

        Dim VarYConstValue As UInt32
        Dim VarYIndex As Byte
        Dim VarYMeasureIndex As UInt16
        Dim VarYParameterAddress As UInt16
        Dim VarYCommRTIndex As UInt16
    End Structure
    Dim CurrentVar As PLC_Variable
    ''' <summary>
    ''' Stays False until Load has finished filling the controls, so the ComboBox1 and ComboBox5
    ''' handlers ignore the programmatic changes Load makes.
    ''' </summary>
    Dim IsLoad As Boolean = False
    ''' <summary>
    ''' Whitelist used by both KeyPress filters.
    ''' </summary>
    Const charSet As String = "0123456789"
    Dim LastSelect As _LastSelect


#Region "Windows Form Designer generated code"

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub Frm_Variable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Linguister()


        AddComboItem(ComboBox3, Str_Variable_Operator_C, Str_Variable_Operator_C, Str_Variable_Operator_C)
        AddComboItem(ComboBox2, Str_VarType_C, Str_VarType_TW, Str_VarType_E)
        AddComboItem(ComboBox4, Str_VarType_C, Str_VarType_TW, Str_VarType_E)

        ' The list index i shows as "X(i+1)", so a VarIndex of 2 selects "X3".
        For i As Byte = 1 To 40 Step 1
            Me.CboName.Items.Add("X" & i)
        Next

        CurrentVar = PLC_Variable.CurrentVar
        If PLC_Variable.CurrentVar IsNot Nothing Then

            Me.CboName.SelectedIndex = CurrentVar.VarIndex
            ' Setting the kind first raises ComboBox2's handler, which clears and refills
            ' ComboBox1 for that kind. Only after that can ComboBox1 take the stored value; set
            ' earlier, the refill would wipe it.
            ComboBox2.SelectedIndex = CurrentVar.VarXType

            ' Each branch also writes LastSelect directly, because ComboBox1's own handler exits
            ' while IsLoad is False.
            Select Case CurrentVar.VarXType
                Case Variable_Type.变量
                    ComboBox1.SelectedIndex = CurrentVar.VarXVarIndex
                    LastSelect.VarXIndex = CByte(ComboBox1.SelectedIndex)
                Case Variable_Type.常量
                    ComboBox1.Text = CurrentVar.VarXConstValue
                    LastSelect.VarXConstValue = Val(ComboBox1.Text)
                Case Variable_Type.测量量 : ComboBox1.SelectedIndex = CurrentVar.VarXMeasureIndex
                    LastSelect.VarXMeasureIndex = CUShort(ComboBox1.SelectedIndex)
                Case Variable_Type.配置量 : ComboBox1.Text = CStr(CurrentVar.VarXParameterAddress)
                    LastSelect.VarXParameterAddress = Val(ComboBox1.Text)
                Case Variable_Type.通信量
                    ComboBox1.SelectedIndex = CurrentVar.VarXCommRTIndex
                    LastSelect.VarXCommRTIndex = CUShort(ComboBox1.SelectedIndex)
                Case Else

            End Select

            ' Same order for Y: the kind in ComboBox4 first rebuilds ComboBox5, then the stored
            ' value is placed and cached.
            ComboBox4.SelectedIndex = CurrentVar.VarYType
            Select Case CurrentVar.VarYType
                Case Variable_Type.变量
                    ComboBox5.SelectedIndex = CurrentVar.VarYVarIndex
                    LastSelect.VarYIndex = CByte(ComboBox5.SelectedIndex)
                Case Variable_Type.常量
                    ComboBox5.Text = CurrentVar.VarYConstValue
                    LastSelect.VarYConstValue = Val(ComboBox5.Text)
                Case Variable_Type.测量量
                    ComboBox5.SelectedIndex = CurrentVar.VarYMeasureIndex
                    LastSelect.VarYMeasureIndex = CUShort(ComboBox5.SelectedIndex)
                Case Variable_Type.配置量
                    ComboBox5.Text = CStr(CurrentVar.VarYParameterAddress)
                    LastSelect.VarYParameterAddress = Val(ComboBox5.Text)
                Case Variable_Type.通信量
                    ComboBox5.SelectedIndex = CurrentVar.VarYCommRTIndex
                    LastSelect.VarYCommRTIndex = CUShort(ComboBox5.SelectedIndex)
                Case Else

            End Select

            ' The operator is kept as its list position in ComboBox3.
            ComboBox3.SelectedIndex = CByte(CurrentVar.VarOperate)
        End If
        ' From here on, every edit of ComboBox1 or ComboBox5 updates LastSelect.
        IsLoad = True


    End Sub

    ''' <summary>
    ''' The Select compares list position with Variable_Type, so ComboBox2's items must be in the
    ''' same order as that enum. Each branch clears the list, sets the style, refills it and
    ''' restores the cached value for that kind.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Select Case ComboBox2.SelectedIndex
            Case Variable_Type.变量
                ComboBox1.Items.Clear() : ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
                For i As Byte = 1 To 40 Step 1
                    Me.ComboBox1.Items.Add("X" & i)
                Next

                ' The index is set only after the 40 items exist; an index past the item count
                ' would throw.
                ComboBox1.SelectedIndex = LastSelect.VarXIndex

            Case Variable_Type.常量
                ' Simple style with no items turns the box into a plain text field for typing a
                ' number.
                ComboBox1.Items.Clear() : ComboBox1.DropDownStyle = ComboBoxStyle.Simple
                ComboBox1.Text = LastSelect.VarXConstValue

            Case Variable_Type.测量量
                ComboBox1.Items.Clear() : ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
                AddComboItem(ComboBox1, Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
                ComboBox1.SelectedIndex = LastSelect.VarXMeasureIndex

            Case Variable_Type.配置量
                ComboBox1.Items.Clear() : ComboBox1.DropDownStyle = ComboBoxStyle.Simple
                ComboBox1.Text = LastSelect.VarXParameterAddress
            Case Variable_Type.通信量
                ComboBox1.Items.Clear() : ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
                ComboBox1.Items.AddRange(Str_CommRT)
                ComboBox1.SelectedIndex = LastSelect.VarXCommRTIndex
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Mirror of ComboBox2's handler for the Y operand, driving ComboBox5 from ComboBox4 and the
    ''' VarY cache fields.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

        Select Case ComboBox4.SelectedIndex
            Case Variable_Type.变量
                ComboBox5.Items.Clear() : ComboBox5.DropDownStyle = ComboBoxStyle.DropDownList
                For i As Byte = 1 To 40 Step 1
                    Me.ComboBox5.Items.Add("X" & i)
                Next
                ComboBox5.SelectedIndex = LastSelect.VarYIndex
            Case Variable_Type.常量
                ComboBox5.Items.Clear() : ComboBox5.DropDownStyle = ComboBoxStyle.Simple
                ComboBox5.Text = LastSelect.VarYConstValue

            Case Variable_Type.测量量
                ComboBox5.Items.Clear() : ComboBox5.DropDownStyle = ComboBoxStyle.DropDownList
                AddComboItem(ComboBox5, Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
                ComboBox5.SelectedIndex = LastSelect.VarYMeasureIndex
            Case Variable_Type.配置量
                ComboBox5.Items.Clear() : ComboBox5.DropDownStyle = ComboBoxStyle.Simple
                ComboBox5.Text = LastSelect.VarYParameterAddress

            Case Variable_Type.通信量
                ComboBox5.Items.Clear() : ComboBox5.DropDownStyle = ComboBoxStyle.DropDownList
                ComboBox5.Items.AddRange(Str_CommRT)
                ComboBox5.SelectedIndex = LastSelect.VarYCommRTIndex
            Case Else

        End Select

    End Sub

    Private Sub Btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OK.Click
        Dim TmpX As String = ""
        Dim TmpY As String = ""

        ' With no variable to edit, the form closes without writing anything.
        If CurrentVar Is Nothing Then
            Me.Close()
            Exit Sub
        End If
        ' Both the list position and the shown text of CboName are saved, so VarName is "X1" to
        ' "X40".
        CurrentVar.VarIndex = CByte(Me.CboName.SelectedIndex)
        CurrentVar.VarName = Me.CboName.Text


        CurrentVar.VarOperate = CByte(ComboBox3.SelectedIndex)

        Select Case ComboBox2.SelectedIndex
            Case Variable_Type.变量
                CurrentVar.VarXType = Variable_Type.变量
                CurrentVar.VarXVarIndex = CByte(ComboBox1.SelectedIndex)
            Case Variable_Type.常量
                CurrentVar.VarXType = Variable_Type.常量
                CurrentVar.VarXConstValue = Val(ComboBox1.Text)
            Case Variable_Type.测量量
                CurrentVar.VarXType = Variable_Type.测量量
                CurrentVar.VarXMeasureIndex = ComboBox1.SelectedIndex
            Case Variable_Type.配置量
                ' Parameter-address operands get a "P" prefix in the caption only; the stored
                ' address stays numeric.
                TmpX = "P"
                CurrentVar.VarXType = Variable_Type.配置量
                CurrentVar.VarXParameterAddress = Val(ComboBox1.Text)

            Case Variable_Type.通信量
                CurrentVar.VarXType = Variable_Type.通信量
                CurrentVar.VarXCommRTIndex = ComboBox1.SelectedIndex
            Case Else

        End Select

        Select Case ComboBox4.SelectedIndex
            Case Variable_Type.变量
                CurrentVar.VarYType = Variable_Type.变量
                CurrentVar.VarYVarIndex = CByte(ComboBox5.SelectedIndex)
            Case Variable_Type.常量
                CurrentVar.VarYType = Variable_Type.常量
                CurrentVar.VarYConstValue = Val(ComboBox5.Text)

            Case Variable_Type.测量量
                CurrentVar.VarYType = Variable_Type.测量量
                CurrentVar.VarYMeasureIndex = ComboBox5.SelectedIndex
            Case Variable_Type.配置量
                TmpY = "P"
                CurrentVar.VarYType = Variable_Type.配置量
                CurrentVar.VarYParameterAddress = Val(ComboBox5.Text)

            Case Variable_Type.通信量
                CurrentVar.VarYType = Variable_Type.通信量
                CurrentVar.VarYCommRTIndex = ComboBox5.SelectedIndex
            Case Else

        End Select


        ' The caption is built from the combos' shown text, not from the stored numbers.
        Select Case CurrentVar.VarOperate
            Case Variable_Operator.相加, Variable_Operator.相减, Variable_Operator.相乘
                ' For example, name X3, with X a 配置量 at address 12 and Y a 变量 showing X5, gives
                ' "X3 = " plus the operator text plus "(P12,X5)".
                CurrentVar.Label2.Text = CurrentVar.VarName & " = " & ComboBox3.Text & "(" & TmpX & ComboBox1.Text & "," & TmpY & ComboBox5.Text & ")"
            Case Variable_Operator.取反
                ' 取反 shows only the X operand, although Y is still saved above.
                CurrentVar.Label2.Text = CurrentVar.VarName & " = " & ComboBox3.Text & "(" & TmpX & ComboBox1.Text & ")"
            Case Variable_Operator.移位
                ' 移位 puts " &" straight before the operator text, e.g. "X3 = X1 &" plus the
                ' operator text plus " X2".
                CurrentVar.Label2.Text = CurrentVar.VarName & " = " & TmpX & ComboBox1.Text & " &" & ComboBox3.Text & " " & TmpY & ComboBox5.Text
            Case Else
                ' Any other operator is written infix between X and Y.
                CurrentVar.Label2.Text = CurrentVar.VarName & " = " & TmpX & ComboBox1.Text & " " & ComboBox3.Text & " " & TmpY & ComboBox5.Text
        End Select
        Me.Close()

    End Sub


    ''' <summary>
    ''' Handles TextChanged as well, because in Simple style typing changes only the text and never
    ''' the index.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged, ComboBox1.SelectedIndexChanged
        If IsLoad = False Then Exit Sub

        Select Case ComboBox2.SelectedIndex
            Case Variable_Type.变量
                LastSelect.VarXIndex = CByte(Me.ComboBox1.SelectedIndex)

            Case Variable_Type.常量
                ' An emptied box is refilled with 0. Assigning Text raises TextChanged again, so
                ' the handler re-enters with "0" and caches 0.
                If Me.ComboBox1.Text = "" Then ComboBox1.Text = 0
                ' For example, typing 5000000000 gives Val 5E9, above 4294967295, so the text is
                ' replaced by 4294967295 and the re-entered call caches that value.
                If Val(ComboBox1.Text) > UInt32.MaxValue Then ComboBox1.Text = UInt32.MaxValue
                LastSelect.VarXConstValue = Val(ComboBox1.Text)

            Case Variable_Type.测量量
                LastSelect.VarXMeasureIndex = CUShort(ComboBox1.SelectedIndex)

            Case Variable_Type.配置量
                If Me.ComboBox1.Text = "" Then ComboBox1.Text = 0
                ' Addresses clamp at 65535, so typing 70000 becomes 65535.
                If Val(ComboBox1.Text) > UInt16.MaxValue Then ComboBox1.Text = UInt16.MaxValue
                LastSelect.VarXParameterAddress = Val(ComboBox1.Text)

            Case Variable_Type.通信量
                LastSelect.VarXCommRTIndex = CUShort(ComboBox1.SelectedIndex)

            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' Only the digits 0 to 9 and Backspace get through. Any other key is marked handled, so signs
    ''' and decimal points can't be typed.
    ''' </summary>
    Private Sub ComboBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        'Dont enter
        If (charSet.IndexOf(e.KeyChar) = -1) And (CStr(e.KeyChar) <> vbBack) Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Same digit-and-Backspace filter for the Y operand's box.
    ''' </summary>
    Private Sub ComboBox5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox5.KeyPress
        'Dont enter
        If (charSet.IndexOf(e.KeyChar) = -1) And (CStr(e.KeyChar) <> vbBack) Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Mirror of ComboBox1's handler for Y, keyed on ComboBox4's kind and applying the same
    ''' empty-to-0 and UInt32 or UInt16 clamping.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.TextChanged, ComboBox5.SelectedIndexChanged
        If IsLoad = False Then Exit Sub

        Select Case ComboBox4.SelectedIndex
            Case Variable_Type.变量
                LastSelect.VarYIndex = CByte(Me.ComboBox5.SelectedIndex)

            Case Variable_Type.常量
                If Me.ComboBox5.Text = "" Then ComboBox5.Text = 0
                If Val(ComboBox5.Text) > UInt32.MaxValue Then ComboBox5.Text = UInt32.MaxValue
                LastSelect.VarYConstValue = Val(Me.ComboBox5.Text)

            Case Variable_Type.测量量
                LastSelect.VarYMeasureIndex = CUShort(Me.ComboBox5.SelectedIndex)

            Case Variable_Type.配置量
                If Me.ComboBox5.Text = "" Then ComboBox5.Text = 0
                If Val(ComboBox5.Text) > UInt16.MaxValue Then ComboBox5.Text = UInt16.MaxValue
                LastSelect.VarYParameterAddress = Val(Me.ComboBox5.Text)

            Case Variable_Type.通信量
                LastSelect.VarYCommRTIndex = CUShort(Me.ComboBox5.SelectedIndex)

        End Select
    End Sub

    ''' <summary>
    ''' Values typed before Cancel exist only in LastSelect and the controls, so CurrentVar is left
    ''' unchanged.
    ''' </summary>
    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Sets the window and label captions for the current Language; any setting other than the two
    ''' Chinese ones gets English.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            Me.Text = "变量"
            Me.Label1.Text = "变量名称(Z)"
            Me.Label3.Text = "变量名称(x)"
            Me.Label4.Text = "运算符"
            Me.Label5.Text = "变量名称(y)"
            Me.Btn_OK.Text = "确定"
            Me.Btn_Cancel.Text = "取消"

        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "變量"
            Me.Label1.Text = "變量名稱(Z)"
            Me.Label3.Text = "變量名稱(x)"
            Me.Label4.Text = "運算符"
            Me.Label5.Text = "變量名稱(y)"
            Me.Btn_OK.Text = "確定"
            Me.Btn_Cancel.Text = "取消"
        Else
            Me.Text = "Variable"
            Me.Label1.Text = "Variable name(Z)"
            Me.Label3.Text = "Variable name(x)"
            Me.Label4.Text = "Operator"
            Me.Label5.Text = "Variable name(y)"
            Me.Btn_OK.Text = "OK"
            Me.Btn_Cancel.Text = "Cancel"

        End If


    End Sub


End Class
