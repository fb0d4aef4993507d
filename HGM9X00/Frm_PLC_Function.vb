''' <summary>
''' Edits twenty PLC function settings held in shared data. On load it fills each of twenty
''' UC_PLC_Function controls with option lists and captions for the active language, then copies
''' each function's stored values into them. Each function owns a 30-byte record in
''' PLC_Function_Data, whose bytes 0 to 9 hold five 16-bit low-byte-first values, plus a separate
''' display string in Config_string. OK writes every control back into those records and strings
''' before closing. Cancel closes without writing, so the shared data keeps its previous values.
''' </summary>
Public Class Frm_PLC_Function
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cancel path: WriteValue is not called, so edits made on the form are dropped and
        ' PLC_Function_Data and Config_string stay as they were.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Maps position i to control UC_PLC_Function(i+1), to the 30-byte record starting at i*30 in
    ''' PLC_Function_Data, and to display string i in GetStr and SetStr. It is only set in the Load
    ''' handler, so ReadValue and WriteValue must not run before Load.
    ''' </summary>
    Private UC_Funs() As UC_PLC_Function
    Private Sub Frm_PLC_Function_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The bound 19 gives twenty slots, filled in numeric order, so function N sits at index
        ' N-1.
        UC_Funs = New UC_PLC_Function(19) {UC_PLC_Function1, UC_PLC_Function2, UC_PLC_Function3, UC_PLC_Function4, UC_PLC_Function5, UC_PLC_Function6, UC_PLC_Function7, UC_PLC_Function8, UC_PLC_Function9, UC_PLC_Function10, UC_PLC_Function11, UC_PLC_Function12, UC_PLC_Function13, UC_PLC_Function14, UC_PLC_Function15, UC_PLC_Function16, UC_PLC_Function17, UC_PLC_Function18, UC_PLC_Function19, UC_PLC_Function20}

        For Each uc As UC_PLC_Function In UC_Funs
            ' NorleNix.Common.Language picks the language: 0 gives Simplified Chinese, 2 gives Traditional
            ' Chinese, and any other value gives English. The same test is repeated below for the
            ' form captions, so both places must change together.
            If (NorleNix.Common.Language = NorleNix.Common._Language.简体中文) Then
                'Chinese
                uc.ComboBox1.Items.Clear()
                ' Each stored value is an index into these lists and is read the same way whatever
                ' language is active. The three language variants of each list therefore have to
                ' line up item for item, and reordering a list changes what existing stored data
                ' means.
                uc.ComboBox1.Items.AddRange(ParaSet_HPM6.Input_C)
                uc.ComboBox2.Items.Clear()
                uc.ComboBox2.Items.AddRange(InputAv_C)
                uc.ComboBox3.Items.Clear()
                uc.ComboBox3.Items.AddRange(ActionAlarm_C)
                uc.ComboBox4.Items.Clear()
                uc.ComboBox4.Items.AddRange(ActionAlarmRange_C)

                ' These captions belong to each function control, separate from the form captions
                ' set after the loop.
                uc.Label1.Text = "功能"
                uc.Label2.Text = "极性"
                uc.Label3.Text = "动作"
                uc.Label4.Text = "报警"
                uc.Label5.Text = "显示内容"
                uc.Label6.Text = "延时"
            ElseIf (NorleNix.Common.Language = NorleNix.Common._Language.繁体中文) Then
                'Chinese
                uc.ComboBox1.Items.Clear()
                uc.ComboBox1.Items.AddRange(ParaSet_HPM6.Input_TW)
                uc.ComboBox2.Items.Clear()
                uc.ComboBox2.Items.AddRange(InputAv_TW)
                uc.ComboBox3.Items.Clear()
                uc.ComboBox3.Items.AddRange(ActionAlarm_TW)
                uc.ComboBox4.Items.Clear()
                uc.ComboBox4.Items.AddRange(ActionAlarmRange_TW)

                uc.Label1.Text = "功能"
                uc.Label2.Text = "極性"
                uc.Label3.Text = "動作"
                uc.Label4.Text = "報警"
                uc.Label5.Text = "顯示內容"
                uc.Label6.Text = "延時"
            Else
                'Eng
                uc.ComboBox1.Items.Clear()
                ' Any language value other than the two Chinese ones falls through to this English
                ' branch.
                uc.ComboBox1.Items.AddRange(ParaSet_HPM6.Input_E)
                uc.ComboBox2.Items.Clear()
                uc.ComboBox2.Items.AddRange(InputAv_E)
                uc.ComboBox3.Items.Clear()
                uc.ComboBox3.Items.AddRange(ActionAlarm_E)
                uc.ComboBox4.Items.Clear()
                uc.ComboBox4.Items.AddRange(ActionAlarmRange_E)

                uc.Label1.Text = "Function"
                uc.Label2.Text = "Polarity"
                uc.Label3.Text = "Action"
                uc.Label4.Text = "Arming"
                uc.Label5.Text = "LCD Display"
                uc.Label6.Text = "Delay"
            End If
        Next




        ' Sets the form, tab page and button captions once, outside the per-control loop.
        If (NorleNix.Common.Language = NorleNix.Common._Language.简体中文) Then
            'Chinese

            Me.Text = "功能函数"

            ' The tab captions number the functions 1 to 20 in groups of four.
            Me.TabPage1.Text = "功能函数1-4"
            Me.TabPage2.Text = "功能函数5-8"
            Me.TabPage3.Text = "功能函数9-12"
            Me.TabPage4.Text = "功能函数13-16"
            Me.TabPage5.Text = "功能函数17-20"

            Me.Button1.Text = "确定"
            Me.Button2.Text = "取消"

        ElseIf (NorleNix.Common.Language = NorleNix.Common._Language.繁体中文) Then
            'Chinese

            Me.Text = "功能函數"

            Me.TabPage1.Text = "功能函數1-4"
            Me.TabPage2.Text = "功能函數5-8"
            Me.TabPage3.Text = "功能函數9-12"
            Me.TabPage4.Text = "功能函數13-16"
            Me.TabPage5.Text = "功能函數17-20"

            Me.Button1.Text = "確定"
            Me.Button2.Text = "取消"
        Else
            'Eng

            Me.Text = "Function"

            Me.TabPage1.Text = "PLC Function 1-4"
            Me.TabPage2.Text = "PLC Function 5-8"
            Me.TabPage3.Text = "PLC Function 9-12"
            Me.TabPage4.Text = "PLC Function 13-16"
            Me.TabPage5.Text = "PLC Function 17-20"


            Me.Button1.Text = "OK"
            Me.Button2.Text = "Cancel"
        End If
        ' Runs last because setting SelectedIndex needs the combo lists already filled. Calling it
        ' before the language branches would set indexes on empty lists.
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Dim i As Integer = 0
        Dim j As Integer = 0

        Dim str As String = ""

        ' Visits every function record. Record i starts at byte i*30, and only its first ten bytes
        ' are used here.
        For i = 0 To 19
            ' Each setting is two bytes, low byte first. For function 4 (i = 3) the record starts
            ' at byte 90, so bytes 90 = 44 and 91 = 1 give 44 + 1*256 = 300. A result outside the
            ' combo's item range makes the SelectedIndex assignment throw.
            UC_Funs(i).ComboBox1.SelectedIndex = (PLC_Function_Data(i * 30) + (PLC_Function_Data(i * 30 + 1) * 256))
            UC_Funs(i).ComboBox2.SelectedIndex = (PLC_Function_Data(i * 30 + 2) + (PLC_Function_Data(i * 30 + 3) * 256))

            ' ComboBox3 reads bytes 6-7 and ComboBox4 reads bytes 4-5. WriteValue uses the same
            ' crossed offsets, so a load followed by a save keeps each value in its own byte pair.
            UC_Funs(i).ComboBox3.SelectedIndex = (PLC_Function_Data(i * 30 + 6) + (PLC_Function_Data(i * 30 + 7) * 256))
            UC_Funs(i).ComboBox4.SelectedIndex = (PLC_Function_Data(i * 30 + 4) + (PLC_Function_Data(i * 30 + 5) * 256))

            ' Bytes 8-9 drive the track bar. The stored value has to lie within the bar's Minimum
            ' and Maximum, or the assignment throws.
            UC_Funs(i).TrackBar1.Value = (PLC_Function_Data(i * 30 + 8) + (PLC_Function_Data(i * 30 + 9) * 256))

            ' GetStr takes a Byte, so the loop index (0 to 19 here) is narrowed on the way in.
            str = GetStr(i)
            ' An empty or whitespace-only string is shown as a prompt instead. SetStr recognises
            ' that prompt text and saves it back as an empty string.
            If Len(Trim(str)) = 0 Then
                UC_Funs(i).TextBox1.Text = Info(info_Text.输入显示内容)
                ' Gray marks the box as holding the prompt rather than real content.
                UC_Funs(i).TextBox1.ForeColor = Color.FromArgb(124, 124, 124)
            Else
                ' Leading and trailing spaces are dropped when shown, so a later save stores the
                ' trimmed text.
                UC_Funs(i).TextBox1.Text = Trim(str)
                UC_Funs(i).TextBox1.ForeColor = Color.Black
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Returns the display string for function index+1 from Config_string. An index above 19
    ''' returns an empty string, which ReadValue then shows as the prompt.
    ''' </summary>
    Private Function GetStr(ByVal index As Byte) As String
        Select Case index
            Case 0
                Return Config_string.函数1显示字符串
            Case 1
                Return Config_string.函数2显示字符串
            Case 2
                Return Config_string.函数3显示字符串
            Case 3
                Return Config_string.函数4显示字符串
            Case 4
                Return Config_string.函数5显示字符串
            Case 5
                Return Config_string.函数6显示字符串
            Case 6
                Return Config_string.函数7显示字符串
            Case 7
                Return Config_string.函数8显示字符串
            Case 8
                Return Config_string.函数9显示字符串
            Case 9
                Return Config_string.函数10显示字符串
            Case 10
                Return Config_string.函数11显示字符串
            Case 11
                Return Config_string.函数12显示字符串
            Case 12
                Return Config_string.函数13显示字符串
            Case 13
                Return Config_string.函数14显示字符串
            Case 14
                Return Config_string.函数15显示字符串
            Case 15
                Return Config_string.函数16显示字符串
            Case 16
                Return Config_string.函数17显示字符串
            Case 17
                Return Config_string.函数18显示字符串
            Case 18
                Return Config_string.函数19显示字符串
            Case 19
                Return Config_string.函数20显示字符串
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Inverse of ReadValue: splits each control value into the same byte pairs ReadValue combined.
    ''' Bytes 10 to 29 of each record are left untouched.
    ''' </summary>
    Private Sub WriteValue()
        Dim i As Integer = 0
        Dim j As Integer = 0
        For i = 0 To 19
            ' Low byte by masking, high byte by shifting 8 bits. For 300, 300 And 255 = 44 and 300
            ' >> 8 = 1, which ReadValue joins back into 44 + 1*256 = 300.
            PLC_Function_Data(i * 30) = UC_Funs(i).ComboBox1.SelectedIndex And 255
            PLC_Function_Data(i * 30 + 1) = UC_Funs(i).ComboBox1.SelectedIndex >> 8

            PLC_Function_Data(i * 30 + 2) = UC_Funs(i).ComboBox2.SelectedIndex And 255
            PLC_Function_Data(i * 30 + 3) = UC_Funs(i).ComboBox2.SelectedIndex >> 8

            ' Keeps the crossed layout used by ReadValue: ComboBox3 goes to bytes 6-7 and
            ' ComboBox4 to bytes 4-5.
            PLC_Function_Data(i * 30 + 6) = UC_Funs(i).ComboBox3.SelectedIndex And 255
            PLC_Function_Data(i * 30 + 7) = UC_Funs(i).ComboBox3.SelectedIndex >> 8

            PLC_Function_Data(i * 30 + 4) = UC_Funs(i).ComboBox4.SelectedIndex And 255
            PLC_Function_Data(i * 30 + 5) = UC_Funs(i).ComboBox4.SelectedIndex >> 8

            ' The track bar value is split the same way into bytes 8-9.
            PLC_Function_Data(i * 30 + 8) = UC_Funs(i).TrackBar1.Value And 255
            PLC_Function_Data(i * 30 + 9) = UC_Funs(i).TrackBar1.Value >> 8

            ' The display text is saved per function inside the loop, so all twenty strings are
            ' written along with the bytes.
            SetStr(i)

        Next i
    End Sub

    ''' <summary>
    ''' Writes text box index back to the display string of function index+1. An index outside 0 to
    ''' 19 matches no case and changes nothing.
    ''' </summary>
    Private Sub SetStr(ByVal index As Integer)
        Select Case index
            Case 0
                ' An empty box, or one still holding the prompt, is saved as an empty string so
                ' the prompt never becomes stored content. Whitespace-only text is not caught here
                ' and is saved as typed, though ReadValue will show it as the prompt on the next
                ' load.
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数1显示字符串 = ""
                Else
                    Config_string.函数1显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 1
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数2显示字符串 = ""
                Else
                    Config_string.函数2显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 2
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数3显示字符串 = ""
                Else
                    Config_string.函数3显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 3
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数4显示字符串 = ""
                Else
                    Config_string.函数4显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 4
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数5显示字符串 = ""
                Else
                    Config_string.函数5显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 5
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数6显示字符串 = ""
                Else
                    Config_string.函数6显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 6
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数7显示字符串 = ""
                Else
                    Config_string.函数7显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 7
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数8显示字符串 = ""
                Else
                    Config_string.函数8显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 8
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数9显示字符串 = ""
                Else
                    Config_string.函数9显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 9
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数10显示字符串 = ""
                Else
                    Config_string.函数10显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 10
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数11显示字符串 = ""
                Else
                    Config_string.函数11显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 11
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数12显示字符串 = ""
                Else
                    Config_string.函数12显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 12
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数13显示字符串 = ""
                Else
                    Config_string.函数13显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 13
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数14显示字符串 = ""
                Else
                    Config_string.函数14显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 14
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数15显示字符串 = ""
                Else
                    Config_string.函数15显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 15
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数16显示字符串 = ""
                Else
                    Config_string.函数16显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 16
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数17显示字符串 = ""
                Else
                    Config_string.函数17显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 17
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数18显示字符串 = ""
                Else
                    Config_string.函数18显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 18
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数19显示字符串 = ""
                Else
                    Config_string.函数19显示字符串 = UC_Funs(index).TextBox1.Text
                End If
            Case 19
                If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = Info(info_Text.输入显示内容) Then
                    Config_string.函数20显示字符串 = ""
                Else
                    Config_string.函数20显示字符串 = UC_Funs(index).TextBox1.Text
                End If
        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Values are written back before the form closes, because the controls holding them go
        ' away with it.
        WriteValue()
        Me.Close()
    End Sub
End Class
