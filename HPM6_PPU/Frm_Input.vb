' Prepares a ten-row configuration grid when the form loads. It collects two columns of row combos
' into arrays and picks one of two row-numbering schemes from the shared DIN16Num value, which
' also sets the PYindex offset. It then fills four columns of combos with item lists and calls
' Linguister, QXShow and ReadValue in that order. combs1 and combs2 keep their columns in row
' order, so index 0 is row 1 and index 9 is row 10.
Partial Class Frm_Input
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Built in Load from cboStr_1 through cboStr_10 in row order, so index k holds the combo of
    ''' row k+1. It is Nothing until Load has run.
    ''' </summary>
    Private combs1() As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Uses the same row ordering as combs1, for ComboBox1 through ComboBox10. Their declaration
    ''' order in this class is ComboBox1, ComboBox10, ComboBox9 and so on, so the array initializer,
    ''' not the field order, fixes which combo belongs to which row.
    ''' </summary>
    Private combs2() As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Load sets this offset from DIN16Num: 0 when DIN16Num is 0 and 60 when it is 1. For any other
    ''' value Load leaves it unchanged, which is 0 on a newly created form.
    ''' </summary>
    Private PYindex As Int32

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row n of the grid is made of cboStr_n, cboInput_n, cboInputAv_n, cboInputRanage_n,
    ''' cboAction_n and ComboBox n, with LabelDn set as its T label in Load.
    ''' </summary>
    Public WithEvents cboStr_10 As UserControl.MyCombobox
    Public WithEvents cboInput_10 As UserControl.MyCombobox
    Public WithEvents cboInputAv_10 As UserControl.MyCombobox
    Public WithEvents cboInputRanage_10 As UserControl.MyCombobox
    Public WithEvents cboAction_10 As UserControl.MyCombobox
    Public WithEvents cboStr_9 As UserControl.MyCombobox
    Public WithEvents cboInput_9 As UserControl.MyCombobox
    Public WithEvents cboInputAv_9 As UserControl.MyCombobox
    Public WithEvents cboInputRanage_9 As UserControl.MyCombobox
    Public WithEvents cboAction_9 As UserControl.MyCombobox
    Public WithEvents cboStr_8 As UserControl.MyCombobox
    Public WithEvents cboInput_8 As UserControl.MyCombobox
    Public WithEvents cboInputAv_8 As UserControl.MyCombobox
    Public WithEvents cboInputRanage_8 As UserControl.MyCombobox
    Public WithEvents cboAction_8 As UserControl.MyCombobox
    Public WithEvents cboStr_7 As UserControl.MyCombobox
    Public WithEvents cboInput_7 As UserControl.MyCombobox
    Public WithEvents cboInputAv_7 As UserControl.MyCombobox
    Public WithEvents cboInputRanage_7 As UserControl.MyCombobox
    Public WithEvents cboAction_7 As UserControl.MyCombobox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents cboStr_6 As UserControl.MyCombobox
    Public WithEvents cboInput_6 As UserControl.MyCombobox
    Public WithEvents cboInputAv_6 As UserControl.MyCombobox
    Public WithEvents cboInputRanage_6 As UserControl.MyCombobox
    Public WithEvents cboAction_6 As UserControl.MyCombobox
    Public WithEvents cboStr_5 As UserControl.MyCombobox
    Public WithEvents cboInput_5 As UserControl.MyCombobox
    Public WithEvents cboInputAv_5 As UserControl.MyCombobox
    Public WithEvents cboInputRanage_5 As UserControl.MyCombobox
    Public WithEvents cboAction_5 As UserControl.MyCombobox
    Public WithEvents cboStr_4 As UserControl.MyCombobox
    Public WithEvents cboInput_4 As UserControl.MyCombobox
    Public WithEvents cboInputAv_4 As UserControl.MyCombobox
    Public WithEvents cboInputRanage_4 As UserControl.MyCombobox
    Public WithEvents cboAction_4 As UserControl.MyCombobox
    Public WithEvents cboStr_3 As UserControl.MyCombobox
    Public WithEvents cboInput_3 As UserControl.MyCombobox
    Public WithEvents cboInputAv_3 As UserControl.MyCombobox
    Public WithEvents cboInputRanage_3 As UserControl.MyCombobox
    Public WithEvents cboAction_3 As UserControl.MyCombobox
    Public WithEvents cboStr_2 As UserControl.MyCombobox
    Public WithEvents cboInput_2 As UserControl.MyCombobox
    Public WithEvents cboInputAv_2 As UserControl.MyCombobox
    Public WithEvents cboInputRanage_2 As UserControl.MyCombobox
    Public WithEvents cboAction_2 As UserControl.MyCombobox
    Public WithEvents cboInput_1 As UserControl.MyCombobox
    Public WithEvents cboInputAv_1 As UserControl.MyCombobox
    Public WithEvents cboStr_1 As UserControl.MyCombobox
    Public WithEvents cboInputRanage_1 As UserControl.MyCombobox
    Public WithEvents cboAction_1 As UserControl.MyCombobox
    Public WithEvents ComboBox1 As UserControl.MyCombobox
    Public WithEvents ComboBox10 As UserControl.MyCombobox
    Public WithEvents ComboBox9 As UserControl.MyCombobox
    Public WithEvents ComboBox8 As UserControl.MyCombobox
    Public WithEvents ComboBox7 As UserControl.MyCombobox
    Public WithEvents ComboBox6 As UserControl.MyCombobox
    Public WithEvents ComboBox5 As UserControl.MyCombobox
    Public WithEvents ComboBox4 As UserControl.MyCombobox
    Public WithEvents ComboBox3 As UserControl.MyCombobox
    Public WithEvents ComboBox2 As UserControl.MyCombobox
    Friend WithEvents LabelD1 As System.Windows.Forms.Label
    Friend WithEvents LabelD10 As System.Windows.Forms.Label
    Friend WithEvents LabelD9 As System.Windows.Forms.Label
    Friend WithEvents LabelD8 As System.Windows.Forms.Label
    Friend WithEvents LabelD7 As System.Windows.Forms.Label
    Friend WithEvents LabelD6 As System.Windows.Forms.Label
    Friend WithEvents LabelD5 As System.Windows.Forms.Label
    Friend WithEvents LabelD4 As System.Windows.Forms.Label
    Friend WithEvents LabelD3 As System.Windows.Forms.Label
    Friend WithEvents LabelD2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs on the form's Load through Handles MyBase.Load, whatever the method is named. The
    ''' arrays and labels are set first, then every item list is filled, and only then do the three
    ''' closing calls run.
    ''' </summary>
    Private Sub Frm_Mains_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The order of this initializer defines the row indexing that code reading combs1 depends
        ' on. Reordering it would silently map combos to the wrong rows.
        combs1 = New System.Windows.Forms.ComboBox() {cboStr_1, cboStr_2, cboStr_3, cboStr_4, cboStr_5, cboStr_6, cboStr_7, cboStr_8, cboStr_9, cboStr_10}
        ' ComboBox1 through ComboBox10 are listed in numeric order here, not in their declaration
        ' order. This keeps combs2 aligned index for index with combs1.
        combs2 = New System.Windows.Forms.ComboBox() {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, ComboBox9, ComboBox10}
        ' There are two schemes. When DIN16Num is 0, the D labels read T51 to T60 and Label12
        ' through Label40 keep whatever text the designer gave them. When DIN16Num is 1, those ten
        ' labels are renumbered 11 to 20 and the D labels read T61 to T70. For example, with 1 the
        ' third pair set is Label14 = "13" and LabelD3 = "T63". Any other value changes no labels.
        If DIN16Num = 0 Then
            ' Offset 0 goes with the T51 to T60 labels.
            PYindex = 0
            LabelD1.Text = "T51"
            LabelD2.Text = "T52"
            LabelD3.Text = "T53"
            LabelD4.Text = "T54"
            LabelD5.Text = "T55"
            LabelD6.Text = "T56"
            LabelD7.Text = "T57"
            LabelD8.Text = "T58"
            LabelD9.Text = "T59"
            LabelD10.Text = "T60"
        ElseIf DIN16Num = 1 Then
            ' Offset 60 goes with the T61 to T70 labels set below.
            PYindex = 60
            ' These ten assignments run only in the DIN16Num = 1 branch and go from Label12 up to
            ' Label40 as "11" to "20".
            Label12.Text = "11"
            Label13.Text = "12"
            Label14.Text = "13"
            Label15.Text = "14"
            Label16.Text = "15"
            Label17.Text = "16"
            Label28.Text = "17"
            Label32.Text = "18"
            Label36.Text = "19"
            Label40.Text = "20"
            LabelD1.Text = "T61"
            LabelD2.Text = "T62"
            LabelD3.Text = "T63"
            LabelD4.Text = "T64"
            LabelD5.Text = "T65"
            LabelD6.Text = "T66"
            LabelD7.Text = "T67"
            LabelD8.Text = "T68"
            LabelD9.Text = "T69"
            LabelD10.Text = "T70"
        End If
        ' Every cboInput row is given the same three sources, so all ten rows offer identical
        ' choices. The cboStr combos and ComboBox1 through ComboBox10 get no items in this
        ' handler.
        AddComboItem(cboInput_1, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_2, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_3, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_4, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_5, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_6, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_7, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_8, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_9, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_10, Input_C, Input_TW, Input_E)
        ' The cboInputAv column is filled the same way, one call per row, from the InputAv lists.
        AddComboItem(cboInputAv_1, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_2, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_3, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_4, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_5, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_6, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_7, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_8, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_9, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_10, InputAv_C, InputAv_TW, InputAv_E)
        ' The cboAction column takes the ActionAlarm lists, one call per row.
        AddComboItem(cboAction_1, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_2, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_3, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_4, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_5, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_6, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_7, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_8, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_9, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_10, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        ' The cboInputRanage combos are filled from the ActionAlarmRange lists, not from an Input
        ' list.
        AddComboItem(cboInputRanage_1, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_2, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_3, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_4, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_5, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_6, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_7, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_8, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_9, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_10, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        ' Called only after every combo column has its items and the labels are set.
        Call Linguister()
        ' The panels are passed as Panel2, Panel4, Panel3, not in numeric order. Swapping them
        ' changes what QXShow receives in each parameter.
        QXShow(Panel2, Panel4, Panel3)
        ' Runs last, after the items, labels and panel call. If ReadValue selects entries in these
        ' combos, the items must already be present, so it must stay after the AddComboItem calls.
        Call ReadValue()
    End Sub

End Class
