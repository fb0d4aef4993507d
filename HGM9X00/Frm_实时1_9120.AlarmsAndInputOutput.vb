' Refreshes the alarm and input/output parts of a real-time monitoring form from values held
' elsewhere in the program. AlarmsDisplay turns the bit table Common.BitDataN into five lists of
' active items, grouped by ActionType, and keeps the previous grouping in ActionStr so that a list
' box is rebuilt only when its contents change. InputOutput names each input and output port from
' configuration codes in ModConfig and shows the paired buttons of any output whose code is 26.
' Both methods first check the two communication error flags. While either flag is set, the alarm
' lists are hidden and the port labels fall back to generic names in the language chosen by
' InitValue(1).
Partial Public Class Frm_实时1_9120
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the alarm names from the previous call, indexed by category (rows 0–4 are used) and by
    ''' slot in bit order. AlarmsDisplay compares the new table against it and then replaces it.
    ''' </summary>
    Public ActionStr(5, 50) As String
    ''' <summary>
    ''' Filled by InputOutput from ModConfig(0) and ModConfig(77); neither field is read by the code
    ''' in this file.
    ''' </summary>
    Private MainsACSystem, GensACSystem As UInt16
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label

    Public Sub AlarmsDisplay()
        ' Created fresh on each call. The row is the category from ActionType and the column is
        ' the position among that category's active alarms; unused slots stay Nothing.
        Dim TempAction(5, 50) As String
        ' Running count per category. It is the next free column in TempAction and, at the end,
        ' the number of items each list box receives.
        Dim AlarmNum(5) As Byte
        ' Holds one display name per alarm bit, 544 bits in all, taken from GetActionName starting
        ' at index 16, so bit 0 maps to name 16.
        Dim BitData(543) As String
        Dim i As UShort
        Dim j As UShort
        ' Either communication error flag hides every alarm list and heading. ActionStr is left
        ' unchanged, so after the link recovers a list is rebuilt only if the new table differs
        ' from the last one seen.
        If NorleNix.Common.ComData_Err Or NorleNix.Common.Com_Err Then
            ListBox1.Visible = False
            ListBox2.Visible = False
            ListBox3.Visible = False
            ListBox4.Visible = False
            ListBox5.Visible = False
            Label43.Visible = False
            Label44.Visible = False
            Label45.Visible = False
            Label46.Visible = False
            Label47.Visible = False
        Else
            For i = 0 To UBound(BitData)
                BitData(i) = GetActionName(16 + i)
            Next
            For i = 0 To 543
                ' Bit i is found in word i \ 16 + 1 at bit i Mod 16 of BitDataN, so word 1 holds
                ' bits 0–15; for example, i = 37 reads word 3, bit 5.
                If Common.BitDataN(i \ 16 + 1, i Mod 16) Then
                    ' Active alarms are appended to their category's row in ascending bit order,
                    ' so list order follows bit numbering rather than the time an alarm appeared.
                    TempAction(ActionType(i), AlarmNum(ActionType(i))) = BitData(i)
                    AlarmNum(ActionType(i)) = AlarmNum(ActionType(i)) + 1
                End If
            Next
            ' Only slots 0–19 of a category are compared with the last call. The first mismatch
            ' clears the list box, refills it with all AlarmNum(0) entries and leaves the loop, so
            ' the refill happens once. If nothing differs, the list box is not touched at all.
            For i = 0 To 19
                If ActionStr(0, i) <> TempAction(0, i) Then
                    ListBox1.Items.Clear()
                    For j = 1 To AlarmNum(0)
                        ListBox1.Items.Add(TempAction(0, j - 1))
                    Next
                    Exit For
                End If
            Next
            ' Same compare-and-refill for category 1 into ListBox2; the blocks below do the same
            ' for categories 2, 3 and 4 into ListBox3, ListBox4 and ListBox5.
            For i = 0 To 19
                If ActionStr(1, i) <> TempAction(1, i) Then
                    ListBox2.Items.Clear()
                    For j = 1 To AlarmNum(1)
                        ListBox2.Items.Add(TempAction(1, j - 1))
                    Next
                    Exit For
                End If
            Next
            For i = 0 To 19
                If ActionStr(2, i) <> TempAction(2, i) Then
                    ListBox3.Items.Clear()
                    For j = 1 To AlarmNum(2)
                        ListBox3.Items.Add(TempAction(2, j - 1))
                    Next
                    Exit For
                End If
            Next
            For i = 0 To 19
                If ActionStr(3, i) <> TempAction(3, i) Then
                    ListBox4.Items.Clear()
                    For j = 1 To AlarmNum(3)
                        ListBox4.Items.Add(TempAction(3, j - 1))
                    Next
                    Exit For
                End If
            Next
            For i = 0 To 19
                If ActionStr(4, i) <> TempAction(4, i) Then
                    ListBox5.Items.Clear()
                    For j = 1 To AlarmNum(4)
                        ListBox5.Items.Add(TempAction(4, j - 1))
                    Next
                    Exit For
                End If
            Next
            ' Arrays are reference types, so ActionStr now points at this call's TempAction. The
            ' next call allocates a new TempAction, so the two never share storage during a
            ' comparison.
            ActionStr = TempAction
            ' An empty category hides both its heading and its list. Otherwise the heading text is
            ' chosen by InitValue(1) values 0, 2 and 1, with the item count appended only for 0
            ' and 2; any other value leaves the text unchanged.
            If ListBox1.Items.Count = 0 Then
                Label43.Visible = False
                ListBox1.Visible = False
            Else
                If InitValue(1) = 0 Then
                    Label43.Text = "停机报警" & " (" & CStr(ListBox1.Items.Count) & ")"
                ElseIf InitValue(1) = 2 Then
                    Label43.Text = "停機報警" & " (" & CStr(ListBox1.Items.Count) & ")"
                ElseIf InitValue(1) = 1 Then
                    Label43.Text = "Shutdown"
                End If
                Label43.Visible = True
                ' The colours swap on every call while the category is non-empty, so repeated
                ' calls make the heading alternate between red-on-white and white-on-red.
                If Label43.BackColor = Color.Red Then
                    Label43.BackColor = Color.White
                    Label43.ForeColor = Color.Red
                Else
                    Label43.BackColor = Color.Red
                    Label43.ForeColor = Color.White
                End If
                ListBox1.Visible = True
            End If
            If ListBox2.Items.Count = 0 Then
                Label44.Visible = False
                ListBox2.Visible = False
            Else
                If InitValue(1) = 0 Then
                    Label44.Text = "跳闸停机" & " (" & CStr(ListBox2.Items.Count) & ")"
                ElseIf InitValue(1) = 2 Then
                    Label44.Text = "跳閘停機" & " (" & CStr(ListBox2.Items.Count) & ")"
                ElseIf InitValue(1) = 1 Then
                    Label44.Text = "Trip and Stop"
                End If
                Label44.Visible = True
                If Label44.BackColor = Color.Purple Then
                    Label44.BackColor = Color.White
                    Label44.ForeColor = Color.Purple
                Else
                    Label44.BackColor = Color.Purple
                    Label44.ForeColor = Color.White
                End If
                ListBox2.Visible = True
            End If
            If ListBox3.Items.Count = 0 Then
                Label45.Visible = False
                ListBox3.Visible = False
            Else
                If InitValue(1) = 0 Then
                    Label45.Text = "分闸报警" & " (" & CStr(ListBox3.Items.Count) & ")"
                ElseIf InitValue(1) = 2 Then
                    Label45.Text = "分閘報警" & " (" & CStr(ListBox3.Items.Count) & ")"
                ElseIf InitValue(1) = 1 Then
                    Label45.Text = "Trip"
                End If
                Label45.Visible = True
                If Label45.BackColor = Color.Olive Then
                    Label45.BackColor = Color.White
                    Label45.ForeColor = Color.Olive
                Else
                    Label45.BackColor = Color.Olive
                    Label45.ForeColor = Color.White
                End If
                ListBox3.Visible = True
            End If
            If ListBox4.Items.Count = 0 Then
                Label46.Visible = False
                ListBox4.Visible = False
            Else
                If InitValue(1) = 0 Then
                    Label46.Text = "警告" & " (" & CStr(ListBox4.Items.Count) & ")"
                ElseIf InitValue(1) = 2 Then
                    Label46.Text = "警告" & " (" & CStr(ListBox4.Items.Count) & ")"
                ElseIf InitValue(1) = 1 Then
                    Label46.Text = "Warn"
                End If
                Label46.Visible = True
                ' The warning heading swaps only its background between yellow and white; the text
                ' stays black in both states.
                If Label46.BackColor = Color.Yellow Then
                    Label46.BackColor = Color.White
                    Label46.ForeColor = Color.Black
                Else
                    Label46.BackColor = Color.Yellow
                    Label46.ForeColor = Color.Black
                End If
                ListBox4.Visible = True
            End If
            If ListBox5.Items.Count = 0 Then
                Label47.Visible = False
                ListBox5.Visible = False
            Else
                If InitValue(1) = 0 Then
                    Label47.Text = "指示" & " (" & CStr(ListBox5.Items.Count) & ")"
                ElseIf InitValue(1) = 2 Then
                    Label47.Text = "指示" & " (" & CStr(ListBox5.Items.Count) & ")"
                ElseIf InitValue(1) = 1 Then
                    Label47.Text = "Indication"
                End If
                Label47.Visible = True
                If Label47.BackColor = Color.LimeGreen Then
                    Label47.BackColor = Color.White
                    Label47.ForeColor = Color.LimeGreen
                Else
                    Label47.BackColor = Color.LimeGreen
                    Label47.ForeColor = Color.White
                End If
                ListBox5.Visible = True
            End If
        End If
    End Sub

    ' The twin Frm_实时1 holds the same helper for the same controls.
    'View Input/Output
    Private Sub InputOutput()

        Common.Check_MonitoringControl()
        MainsACSystem = ModConfig(0)
        GensACSystem = ModConfig(77)
        ' GroupBox3 and Label90 are shown only when ModConfig(267) equals exactly 1, whatever the
        ' communication state.
        GroupBox3.Visible = IIf(ModConfig(267) = 1, True, False)
        Label90.Visible = GroupBox3.Visible
        ' With a communication error, inputs 6–7 and outputs 5–6 get generic numbered names chosen
        ' by InitValue(1). Otherwise each label is the port number plus the name looked up from
        ' its configuration code, using DInItemStr for inputs and OutItemStr for outputs. Input
        ' codes sit 15 entries apart in ModConfig (504, 519 … 609) and output codes 2 apart (685 …
        ' 695).
        If NorleNix.Common.ComData_Err Or NorleNix.Common.Com_Err Then
            Select Case InitValue(1)
                Case 0
                    Label52.Text = "输入口 6"
                    Label51.Text = "输入口 7"
                    Label24.Text = "输出口 5"
                    Label82.Text = "输出口 6"
                Case 2
                    Label52.Text = "輸入口 6"
                    Label51.Text = "輸入口 7"
                    Label24.Text = "輸出口 5"
                    Label82.Text = "輸出口 6"

                Case 1
                    Label52.Text = "Input 6"
                    Label51.Text = "Input 7"
                    Label24.Text = "Output 5"
                    Label82.Text = "Output 6"

            End Select
        Else
            '6#――23
            Label52.Text = "6  " & DInItemStr(ModConfig(579))
            '7#――40
            Label51.Text = "7  " & DInItemStr(ModConfig(594))
            '5#――49
            Label24.Text = "5  " & OutItemStr(ModConfig(693))
            '6#――50
            Label82.Text = "6  " & OutItemStr(ModConfig(695))
            '8#
            If RealTimeData(170) > 9510 Or RealTimeData(170) = 9311 Or RealTimeData(170) = 9321 Then
                ' Input 8 and its picture appear only when RealTimeData(170) is above 9510 or
                ' equals 9311 or 9321. In the error branch, Label50 and PictureBox8 keep whatever
                ' state they had.
                Label50.Text = "8  " & DInItemStr(ModConfig(609))
                Label50.Visible = True
                PictureBox8.Visible = True

            Else
                Label50.Visible = False
                PictureBox8.Visible = False
            End If

        End If
        ' These four labels are made visible in both branches, after their text has been set.
        Label52.Visible = True
        Label51.Visible = True
        Label24.Visible = True
        Label82.Visible = True

        ' Same split for inputs 1–5 and outputs 1–4. In the error branch all twelve buttons are
        ' hidden, so none of the output buttons can be used while either error flag is set.
        If NorleNix.Common.ComData_Err Or NorleNix.Common.Com_Err Then
            Select Case InitValue(1)
                Case 0
                    Label56.Text = "输入口 1"
                    Label66.Text = "输入口 2"
                    Label55.Text = "输入口 3"
                    Label54.Text = "输入口 4"
                    Label53.Text = "输入口 5"
                    Label42.Text = "输出口 1"
                    Label21.Text = "输出口 2"
                    Label22.Text = "输出口 3"
                    Label23.Text = "输出口 4"
                Case 2
                    Label56.Text = "輸入口 1"
                    Label66.Text = "輸入口 2"
                    Label55.Text = "輸入口 3"
                    Label54.Text = "輸入口 4"
                    Label53.Text = "輸入口 5"
                    Label42.Text = "輸出口 1"
                    Label21.Text = "輸出口 2"
                    Label22.Text = "輸出口 3"
                    Label23.Text = "輸出口 4"
                Case 1
                    Label56.Text = "Input 1"
                    Label66.Text = "Input 2"
                    Label55.Text = "Input 3"
                    Label54.Text = "Input 4"
                    Label53.Text = "Input 5"
                    Label42.Text = "Output 1"
                    Label21.Text = "Output 2"
                    Label22.Text = "Output 3"
                    Label23.Text = "Output 4"
            End Select

            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            Button6.Visible = False
            Button7.Visible = False
            Button8.Visible = False
            Button9.Visible = False
            Button10.Visible = False
            Button11.Visible = False
            Button12.Visible = False

        Else
            ' 1#――80
            Label56.Text = "1  " & DInItemStr(ModConfig(504))
            '2#――81
            Label66.Text = "2  " & DInItemStr(ModConfig(519))
            '3#――82
            Label55.Text = "3  " & DInItemStr(ModConfig(534))
            '4#――83
            Label54.Text = "4  " & DInItemStr(ModConfig(549))
            '5#――84
            Label53.Text = "5  " & DInItemStr(ModConfig(564))

            '1#――45
            Label42.Text = "1  " & OutItemStr(ModConfig(685))
            '2#――46
            Label21.Text = "2  " & OutItemStr(ModConfig(687))
            '3#――47
            Label22.Text = "3  " & OutItemStr(ModConfig(689))
            '4#――48
            Label23.Text = "4  " & OutItemStr(ModConfig(691))

            ' Each output whose configuration code is 26 shows its own pair of buttons: output 1
            ' uses Button1 and Button2, output 2 uses Button3 and Button4, and so on up to output
            ' 6 with Button11 and Button12. Outputs 5 and 6 are checked here even though their
            ' labels were set in the first block.
            If ModConfig(685) = 26 Then
                Button1.Visible = True
                Button2.Visible = True
            Else
                Button1.Visible = False
                Button2.Visible = False
            End If

            If ModConfig(687) = 26 Then
                Button3.Visible = True
                Button4.Visible = True
            Else
                Button3.Visible = False
                Button4.Visible = False
            End If

            If ModConfig(689) = 26 Then
                Button5.Visible = True
                Button6.Visible = True
            Else
                Button5.Visible = False
                Button6.Visible = False
            End If

            If ModConfig(691) = 26 Then
                Button7.Visible = True
                Button8.Visible = True
            Else
                Button7.Visible = False
                Button8.Visible = False
            End If

            If ModConfig(693) = 26 Then
                Button9.Visible = True
                Button10.Visible = True
            Else
                Button9.Visible = False
                Button10.Visible = False
            End If

            If ModConfig(695) = 26 Then
                Button11.Visible = True
                Button12.Visible = True
            Else
                Button11.Visible = False
                Button12.Visible = False
            End If

            ' These pictures are only ever made visible here, and the error branch does not hide
            ' them, so they stay visible once shown.
            PictureBox6.Visible = True
            PictureBox7.Visible = True
            PictureBox18.Visible = True
            PictureBox19.Visible = True
        End If

    End Sub

End Class
