' Sets up and tears down a PLC debug window. On load it sets ComCmd.ReadPLCDebugData to True,
' starts Timer1, picks captions by the current Language, and gathers the designer's counter,
' timer, variable and ID controls into arrays stored in members outside this method, so other code
' can reach them by position. Each ID label is then styled bold blue or regular black from the
' PLC_Debug_Use_* entry at the same index. On closing, the flag set during load is cleared again.
Imports NorleNix.Common

Partial Public Class PLC_Test2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Undoes the ReadPLCDebugData = True set in Load, so the flag does not stay on after the
    ''' window has gone.
    ''' </summary>
    Private Sub Frm_PLC_Test_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ComCmd.ReadPLCDebugData = False
    End Sub

    Private Sub Frm_PLC_Test_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Right-aligns the form inside the MDI parent with a 30 pixel margin, and pushes it down
        ' by the parent's non-client height (Height minus ClientSize.Height). For example, with
        ' the parent at Left 0, Width 1280, Top 0, Height 1024 and ClientSize.Height 990, and this
        ' form 400 wide, the location is (850, 34).
        Me.Location = New Point(Frm_MDI.Left + Frm_MDI.Width - Me.Width - 30, Frm_MDI.Top + Frm_MDI.Height - Frm_MDI.ClientSize.Height)

        ' The debug flag is set before Timer1 is enabled, so the flag is already True by the first
        ' tick.
        ComCmd.ReadPLCDebugData = True
        Timer1.Enabled = True

        ' Only the two Chinese variants get their own captions; every other Language value falls
        ' through to the English texts.
        If (Language = _Language.简体中文) Then
            Me.Text = "调试"
            Label1.Text = "标志"
            Label42.Text = "计数器"
            Label43.Text = "定时器"
            Label144.Text = "变量"
        ElseIf (Language = _Language.繁体中文) Then
            Me.Text = "調試"
            Label1.Text = "標誌"
            Label42.Text = "計數器"
            Label43.Text = "定時器"
            Label144.Text = "變量"
        Else
            Me.Text = "Debug view"
            Label1.Text = "Flag#"
            Label42.Text = "Counter#"
            Label43.Text = "Timer#"
            Label144.Text = "Variable#"
        End If

        ' Each display array lists controls 1 to 20 in order, so array index i is control number
        ' i+1.
        CounterLbls = New Label() {Lbl_Counter_1, Lbl_Counter_2, Lbl_Counter_3, Lbl_Counter_4, Lbl_Counter_5, Lbl_Counter_6, _
                                   Lbl_Counter_7, Lbl_Counter_8, Lbl_Counter_9, Lbl_Counter_10, Lbl_Counter_11, Lbl_Counter_12, _
                                   Lbl_Counter_13, Lbl_Counter_14, Lbl_Counter_15, Lbl_Counter_16, Lbl_Counter_17, Lbl_Counter_18, Lbl_Counter_19, Lbl_Counter_20}

        CounterPics = New PictureBox() {Pic_Counter_1, Pic_Counter_2, Pic_Counter_3, Pic_Counter_4, Pic_Counter_5, Pic_Counter_6, _
                                   Pic_Counter_7, Pic_Counter_8, Pic_Counter_9, Pic_Counter_10, Pic_Counter_11, Pic_Counter_12, _
                                   Pic_Counter_13, Pic_Counter_14, Pic_Counter_15, Pic_Counter_16, Pic_Counter_17, Pic_Counter_18, Pic_Counter_19, Pic_Counter_20}

        TimerLbls = New Label() {Lbl_timer_1, Lbl_timer_2, Lbl_timer_3, Lbl_timer_4, Lbl_timer_5, Lbl_timer_6, _
                                   Lbl_timer_7, Lbl_timer_8, Lbl_timer_9, Lbl_timer_10, Lbl_timer_11, Lbl_timer_12, _
                                   Lbl_timer_13, Lbl_timer_14, Lbl_timer_15, Lbl_timer_16, Lbl_timer_17, Lbl_timer_18, Lbl_timer_19, Lbl_timer_20}

        TimerLblsC = New Label() {Lbl_timer_1C, Lbl_timer_2C, Lbl_timer_3C, Lbl_timer_4C, Lbl_timer_5C, Lbl_timer_6C, _
                                   Lbl_timer_7C, Lbl_timer_8C, Lbl_timer_9C, Lbl_timer_10C, Lbl_timer_11C, Lbl_timer_12C, _
                                   Lbl_timer_13C, Lbl_timer_14C, Lbl_timer_15C, Lbl_timer_16C, Lbl_timer_17C, Lbl_timer_18C, Lbl_timer_19C, Lbl_timer_20C}

        TimerPics = New PictureBox() {Pic_timer_1, Pic_timer_2, Pic_timer_3, Pic_timer_4, Pic_timer_5, Pic_timer_6, _
                                   Pic_timer_7, Pic_timer_8, Pic_timer_9, Pic_timer_10, Pic_timer_11, Pic_timer_12, _
                                   Pic_timer_13, Pic_timer_14, Pic_timer_15, Pic_timer_16, Pic_timer_17, Pic_timer_18, Pic_timer_19, Pic_timer_20}

        TimerPicsC = New PictureBox() {Pic_timer_1C, Pic_timer_2C, Pic_timer_3C, Pic_timer_4C, Pic_timer_5C, Pic_timer_6C, _
                                   Pic_timer_7C, Pic_timer_8C, Pic_timer_9C, Pic_timer_10C, Pic_timer_11C, Pic_timer_12C, _
                                   Pic_timer_13C, Pic_timer_14C, Pic_timer_15C, Pic_timer_16C, Pic_timer_17C, Pic_timer_18C, Pic_timer_19C, Pic_timer_20C}

        ' VarLbls holds 40 labels, twice as many as the counter and timer arrays.
        VarLbls = New Label() {Lbl_Var_1, Lbl_Var_2, Lbl_Var_3, Lbl_Var_4, Lbl_Var_5, Lbl_Var_6, Lbl_Var_7, Lbl_Var_8, Lbl_Var_9, Lbl_Var_10, _
        Lbl_Var_11, Lbl_Var_12, Lbl_Var_13, Lbl_Var_14, Lbl_Var_15, Lbl_Var_16, Lbl_Var_17, Lbl_Var_18, Lbl_Var_19, Lbl_Var_20, _
        Lbl_Var_21, Lbl_Var_22, Lbl_Var_23, Lbl_Var_24, Lbl_Var_25, Lbl_Var_26, Lbl_Var_27, Lbl_Var_28, Lbl_Var_29, Lbl_Var_30, _
        Lbl_Var_31, Lbl_Var_32, Lbl_Var_33, Lbl_Var_34, Lbl_Var_35, Lbl_Var_36, Lbl_Var_37, Lbl_Var_38, Lbl_Var_39, Lbl_Var_40}


        ' The designer names here are not in numeric order (Label2 to Label11, then Label21 down
        ' to Label12, and so on). Array position, not the name, decides which PLC_Debug_Use_Flag
        ' entry a label follows, so reordering this list changes which label gets highlighted.
        Flag_ID_Lbls = New Label() {Label2, Label3, Label4, Label5, Label6, Label7, Label8, Label9, Label10, Label11, _
                                    Label21, Label20, Label19, Label18, Label17, Label16, Label15, Label14, Label13, Label12, _
                                    Label31, Label30, Label29, Label28, Label27, Label26, Label25, Label24, Label23, Label22, _
                                    Label41, Label40, Label39, Label38, Label37, Label36, Label35, Label34, Label33, Label32}

        ' The twenty counter ID labels follow the same rule: position in this list is the index
        ' into PLC_Debug_Use_Counter.
        Counter_ID_Lbls = New Label() {Label62, Label61, Label60, Label59, Label58, _
                                       Label52, Label50, Label49, Label48, Label47, _
                                       Label67, Label65, Label64, Label63, Label57, _
                                       Label77, Label75, Label74, Label73, Label72}

        Timer_ID_Lbls = New Label() {Label138, Label137, Label136, Label135, Label134, _
                                     Label128, Label127, Label126, Label125, Label124, _
                                     Label118, Label117, Label116, Label115, Label114, _
                                     Label108, Label107, Label106, Label105, Label104}

        ' Variable_ID_Lbls has 40 entries, matching the length of VarLbls.
        Variable_ID_Lbls = New Label() {Label179, Label178, Label177, Label176, Label175, Label169, Label168, Label167, Label166, Label165, _
                                         Label159, Label158, Label157, Label156, Label155, Label149, Label148, Label147, Label146, Label145, _
                                         Label219, Label218, Label217, Label216, Label215, Label209, Label208, Label207, Label206, Label205, _
                                         Label199, Label198, Label197, Label196, Label195, Label189, Label188, Label187, Label186, Label185}


        Dim index As Integer

        ' The loop bound comes from the label array, so PLC_Debug_Use_Flag must have at least 40
        ' entries, or indexing past its end throws.
        For index = 0 To Flag_ID_Lbls.Length - 1

            If (PLC_Debug_Use_Flag(index) = True) Then
                ' New Font(existing, style) builds a new font from the label's current one with
                ' only the style changed. Blue bold marks an ID whose use flag is True.
                Flag_ID_Lbls(index).Font = New Font(Flag_ID_Lbls(index).Font, FontStyle.Bold)
                Flag_ID_Lbls(index).ForeColor = Color.Blue

            Else
                ' The Else branch resets the style explicitly, so a label left bold in the
                ' designer still ends up regular when its flag is False.
                Flag_ID_Lbls(index).Font = New Font(Flag_ID_Lbls(index).Font, FontStyle.Regular)
                Flag_ID_Lbls(index).ForeColor = Color.Black
            End If
        Next

        ' Same styling for counters; PLC_Debug_Use_Counter needs at least 20 entries.
        For index = 0 To Counter_ID_Lbls.Length - 1
            If (PLC_Debug_Use_Counter(index) = True) Then
                Counter_ID_Lbls(index).Font = New Font(Counter_ID_Lbls(index).Font, FontStyle.Bold)
                Counter_ID_Lbls(index).ForeColor = Color.Blue

            Else
                Counter_ID_Lbls(index).Font = New Font(Counter_ID_Lbls(index).Font, FontStyle.Regular)
                Counter_ID_Lbls(index).ForeColor = Color.Black
            End If
        Next

        ' Same styling for timers; PLC_Debug_Use_Timer needs at least 20 entries.
        For index = 0 To Timer_ID_Lbls.Length - 1
            If (PLC_Debug_Use_Timer(index) = True) Then
                Timer_ID_Lbls(index).Font = New Font(Timer_ID_Lbls(index).Font, FontStyle.Bold)
                Timer_ID_Lbls(index).ForeColor = Color.Blue

            Else
                Timer_ID_Lbls(index).Font = New Font(Timer_ID_Lbls(index).Font, FontStyle.Regular)
                Timer_ID_Lbls(index).ForeColor = Color.Black
            End If
        Next

        ' Same styling for variables; PLC_Debug_Use_Variable needs at least 40 entries.
        For index = 0 To Variable_ID_Lbls.Length - 1
            If (PLC_Debug_Use_Variable(index) = True) Then
                Variable_ID_Lbls(index).Font = New Font(Variable_ID_Lbls(index).Font, FontStyle.Bold)
                Variable_ID_Lbls(index).ForeColor = Color.Blue

            Else
                Variable_ID_Lbls(index).Font = New Font(Variable_ID_Lbls(index).Font, FontStyle.Regular)
                Variable_ID_Lbls(index).ForeColor = Color.Black
            End If
        Next


    End Sub

End Class
