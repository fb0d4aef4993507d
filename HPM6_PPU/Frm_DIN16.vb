' Edits eight rows of settings for one of four blocks, chosen by DIN16Num, with each row having
' five selector combo boxes plus one more in a second column. Load picks the configuration object,
' the half shown (Num) and the XQAdd source, then labels the rows, fills the item lists and
' finally calls Linguister, QXShow and ReadValue. The other handlers reuse these calls:
' re-enabling the form reshows the panels and reads or writes values depending on ReadValueFlag,
' and closing always writes.
Partial Public Class Frm_DIN16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The eight cboStr combos in row order (index 0 is row 1), built in Load, so they are Nothing
    ''' until Load has run.
    ''' </summary>
    Dim combs1 As ComboBox()
    ''' <summary>
    ''' The eight ComboBox1..ComboBox8 controls in row order, built in Load alongside combs1.
    ''' </summary>
    Dim combs2 As ComboBox()

    ''' <summary>
    ''' Set in Load to BigConfig_4000 when DIN16Num is 0 or 1, and to BigConfig_4100 when it is 2 or
    ''' 3.
    ''' </summary>
    Dim ThisConfig As BigConfig 'BigConfig_4100 BigConfig_4000
    ''' <summary>
    ''' Picks which half of the sixteen rows is shown: 0 means rows 1 to 8, 1 means rows 9 to 16. It
    ''' stays 0 when DIN16Num is outside 0 to 3.
    ''' </summary>
    Dim Num As UInt16
    ''' <summary>
    ''' Declared without a type, so it is an Object. Load sets it to Ext1Input for DIN16Num 0 or 1
    ''' and to Ext2Input for 2 or 3, and it stays Nothing for any other value.
    ''' </summary>
    Dim XQAdd

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each row has five selectors whose suffix is the row position 1 to 8, not the displayed row
    ''' number, which Load derives from Num.
    ''' </summary>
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
    ''' <summary>
    ''' A second column, one per row, gathered into combs2 in the same order as the rows.
    ''' </summary>
    Public WithEvents ComboBox8 As UserControl.MyCombobox
    Public WithEvents ComboBox7 As UserControl.MyCombobox
    Public WithEvents ComboBox6 As UserControl.MyCombobox
    Public WithEvents ComboBox5 As UserControl.MyCombobox
    Public WithEvents ComboBox4 As UserControl.MyCombobox
    Public WithEvents ComboBox3 As UserControl.MyCombobox
    Public WithEvents ComboBox2 As UserControl.MyCombobox
    Public WithEvents ComboBox1 As UserControl.MyCombobox
    ''' <summary>
    ''' Terminal names for the eight rows, written by Load from DIN16Num.
    ''' </summary>
    Friend WithEvents LabelD8 As System.Windows.Forms.Label
    Friend WithEvents LabelD7 As System.Windows.Forms.Label
    Friend WithEvents LabelD6 As System.Windows.Forms.Label
    Friend WithEvents LabelD5 As System.Windows.Forms.Label
    Friend WithEvents LabelD4 As System.Windows.Forms.Label
    Friend WithEvents LabelD3 As System.Windows.Forms.Label
    Friend WithEvents LabelD2 As System.Windows.Forms.Label
    Friend WithEvents LabelD1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Labels are set and lists are filled before ReadValue runs, so the combos already have items
    ''' to select. Example: DIN16Num = 3 gives BigConfig_4100, Num = 1 and Ext2Input, terminals T16
    ''' to T23, and rows numbered 9 to 16.
    ''' </summary>
    Private Sub Frm_DIN16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' There is no Else branch, so a DIN16Num outside 0 to 3 leaves ThisConfig and XQAdd unset
        ' and the terminal labels at their designer text.
        If DIN16Num = 0 Then
            ThisConfig = BigConfig_4000
            Num = 0
            XQAdd = Config_UseConfig1.Ext1Input
            LabelD1.Text = "T7"
            LabelD2.Text = "T8"
            LabelD3.Text = "T9"
            LabelD4.Text = "T10"
            LabelD5.Text = "T11"
            LabelD6.Text = "T12"
            LabelD7.Text = "T13"
            LabelD8.Text = "T14"
        ElseIf DIN16Num = 1 Then
            ThisConfig = BigConfig_4000
            Num = 1
            XQAdd = Config_UseConfig1.Ext1Input
            LabelD1.Text = "T16"
            LabelD2.Text = "T17"
            LabelD3.Text = "T18"
            LabelD4.Text = "T19"
            LabelD5.Text = "T20"
            LabelD6.Text = "T21"
            LabelD7.Text = "T22"
            LabelD8.Text = "T23"
        ElseIf DIN16Num = 2 Then
            ThisConfig = BigConfig_4100
            Num = 0
            XQAdd = Config_UseConfig1.Ext2Input
            LabelD1.Text = "T7"
            LabelD2.Text = "T8"
            LabelD3.Text = "T9"
            LabelD4.Text = "T10"
            LabelD5.Text = "T11"
            LabelD6.Text = "T12"
            LabelD7.Text = "T13"
            LabelD8.Text = "T14"
        ElseIf DIN16Num = 3 Then
            ThisConfig = BigConfig_4100
            Num = 1
            XQAdd = Config_UseConfig1.Ext2Input
            LabelD1.Text = "T16"
            LabelD2.Text = "T17"
            LabelD3.Text = "T18"
            LabelD4.Text = "T19"
            LabelD5.Text = "T20"
            LabelD6.Text = "T21"
            LabelD7.Text = "T22"
            LabelD8.Text = "T23"
        End If

        ' The row number shown is 8 * Num + position. For example, Num = 1 at position 3 (Label14)
        ' shows 11.
        If Num = 0 Then
            Label12.Text = "1"
            Label13.Text = "2"
            Label14.Text = "3"
            Label15.Text = "4"
            Label16.Text = "5"
            Label17.Text = "6"
            Label28.Text = "7"
            Label32.Text = "8"
        ElseIf Num = 1 Then
            Label12.Text = "9"
            Label13.Text = "10"
            Label14.Text = "11"
            Label15.Text = "12"
            Label16.Text = "13"
            Label17.Text = "14"
            Label28.Text = "15"
            Label32.Text = "16"
        End If

        ' Array order must match row order so that index i in combs1 and combs2 refers to the same
        ' row.
        combs1 = New ComboBox() {cboStr_1, cboStr_2, cboStr_3, cboStr_4, cboStr_5, cboStr_6, cboStr_7, cboStr_8}
        combs2 = New ComboBox() {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8}


        ' All eight rows get identical item lists. Each call passes the _C, _TW and _E variants of
        ' one list.
        AddComboItem(cboInput_1, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_2, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_3, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_4, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_5, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_6, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_7, Input_C, Input_TW, Input_E)
        AddComboItem(cboInput_8, Input_C, Input_TW, Input_E)

        ' The same pattern repeats for the second selector column.
        AddComboItem(cboInputAv_1, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_2, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_3, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_4, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_5, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_6, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_7, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(cboInputAv_8, InputAv_C, InputAv_TW, InputAv_E)

        ' The same pattern repeats for the action column.
        AddComboItem(cboAction_1, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_2, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_3, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_4, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_5, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_6, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_7, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(cboAction_8, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)

        ' The cboInputRanage controls are filled from the ActionAlarmRange lists, not from an
        ' Input list.
        AddComboItem(cboInputRanage_1, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_2, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_3, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_4, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_5, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_6, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_7, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(cboInputRanage_8, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)

        ' Called last so that the text, panel state and read values apply to lists and labels that
        ' are already populated.
        Linguister()
        QXShow(Panel2, Panel3, Panel4)
        ReadValue()

    End Sub


    ''' <summary>
    ''' Runs on every change of Enabled, but acts only when the form becomes enabled again.
    ''' </summary>
    Private Sub Frm_DIN16_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Disabling the form does nothing, so values are neither read nor written at that moment.
        If Me.Enabled = True Then
            QXShow(Panel2, Panel3, Panel4)
            ' ReadValueFlag decides the direction: True reloads the selections through ReadValue,
            ' False stores the current selections through WriteValue.
            If ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Values are written on every close whether or not anything changed, and the close is never
    ''' cancelled here.
    ''' </summary>
    Private Sub Frm_DIN16_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

End Class
