' Refreshes the alarm and sensor parts of the live-data form. AlarmsDisplay turns set bits of
' BitDataN into action names and sorts them into five categories by ActionType. It refills one
' list box per category only when its names changed, and toggles the colours of a counted header
' label for each non-empty category. It keeps each pass in ActionStr so the next call can compare
' against it. SensorName decodes a sensor name from ten ModConfig words into Label30 or Label31,
' falling back to a default in the language chosen by InitValue(1). ControlTypeVisible shows or
' hides a group of controls by Define.ContorlType.
Imports System.Drawing.Printing
Imports System.Drawing
Imports NorleNix
Partial Public Class Frm_实时1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ListBox1 to ListBox5 hold ActionType categories 0 to 4 in that order, each headed by Label43
    ''' to Label47 respectively (Label43 over ListBox1, Label44 over ListBox2, and so on).
    ''' </summary>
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

    ''' <summary>
    ''' Names shown on the previous pass, indexed as (category, slot); AlarmsDisplay compares
    ''' against it and then replaces it with the new pass.
    ''' </summary>
    Public ActionStr(5, 50) As String
    ''' <summary>
    ''' Each call rebuilds the active names from scratch, so a bit that clears drops out of its list
    ''' on the next call.
    ''' </summary>
    Public Sub AlarmsDisplay()
        Dim TempStr(5, 50) As String        '当前的报警动作
        Dim AlarmsNum(5) As Byte
        Dim TempInit(815) As String
        ' On a communication or data error the whole alarm area is hidden and ActionStr is left
        ' untouched, so nothing is compared or rebuilt until data is good again.
        If (ComData_Err Or Com_Err) Then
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
            Dim i As UShort
            ' Name table for action bits 0 to 815; GetActionName is offset by 16, so bit 0 takes
            ' name 16 and bit 815 takes name 831.
            For i = 0 To UBound(TempInit)
                TempInit(i) = GetActionName(16 + i)
            Next
            Dim AlarmType As UShort
            Dim ActionNum As UShort
            For ActionNum = 0 To 543
                ' Bit ActionNum lives in row (ActionNum \ 16) + 1 at position ActionNum Mod 16;
                ' for example bit 37 is row 3, position 5. This loop covers rows 1 to 34.
                If BitDataN((ActionNum \ 16) + 1, (ActionNum Mod 16)) Then
                    ' The name goes into the next free slot of its category and AlarmsNum counts
                    ' the slots used; slots run 0 to 50 and fill in bit order.
                    TempStr(ActionType(ActionNum), AlarmsNum(ActionType(ActionNum))) = TempInit(ActionNum)
                    AlarmsNum(ActionType(ActionNum)) += 1
                End If
            Next
            ' Bits 752 to 799 are scanned only when RealTimeData(170) is 9311 or 9321 and
            ' RealTimeData(171) is at least 47; bits 544 to 751 are not scanned in this method.
            If (RealTimeData(170) = 9311 Or RealTimeData(170) = 9321) Then
                If RealTimeData(171) >= 47 Then
                    For ActionNum = 752 To 799
                        If BitDataN((ActionNum \ 16) + 1, (ActionNum Mod 16)) Then
                            TempStr(ActionType(ActionNum), AlarmsNum(ActionType(ActionNum))) = TempInit(ActionNum)
                            AlarmsNum(ActionType(ActionNum)) += 1
                        End If
                    Next
                End If
            End If
            ' Bits 752 to 815 are added for 9530 or 9540 when RealTimeData(171) is at least 52;
            ' the two model tests exclude each other, so no bit is added twice.
            If (RealTimeData(170) = 9530 Or RealTimeData(170) = 9540) Then
                If RealTimeData(171) >= 52 Then
                    For ActionNum = 752 To 815
                        If BitDataN((ActionNum \ 16) + 1, (ActionNum Mod 16)) Then
                            TempStr(ActionType(ActionNum), AlarmsNum(ActionType(ActionNum))) = TempInit(ActionNum)
                            AlarmsNum(ActionType(ActionNum)) += 1
                        End If
                    Next
                End If
            End If
            ' Only slots 0 to 19 are compared. If all twenty equal the previous pass, the list box
            ' keeps its items. Otherwise it is cleared and refilled with AlarmsNum(0) names in
            ' slot order. Categories 1 to 4 repeat this pattern below.
            For AlarmType = 0 To 19
                If ActionStr(0, AlarmType) <> TempStr(0, AlarmType) Then
                    ListBox1.Items.Clear()
                    For ActionNum = 1 To AlarmsNum(0)
                        ListBox1.Items.Add(TempStr(0, ActionNum - 1))
                    Next
                    Exit For
                End If
            Next AlarmType

            For AlarmType = 0 To 19
                If ActionStr(1, AlarmType) <> TempStr(1, AlarmType) Then
                    ListBox2.Items.Clear()
                    For ActionNum = 1 To AlarmsNum(1)
                        ListBox2.Items.Add(TempStr(1, ActionNum - 1))
                    Next
                    Exit For
                End If
            Next AlarmType

            For AlarmType = 0 To 19
                If ActionStr(2, AlarmType) <> TempStr(2, AlarmType) Then
                    ListBox3.Items.Clear()
                    For ActionNum = 1 To AlarmsNum(2)
                        ListBox3.Items.Add(TempStr(2, ActionNum - 1))
                    Next
                    Exit For
                End If
            Next AlarmType

            For AlarmType = 0 To 19
                If ActionStr(3, AlarmType) <> TempStr(3, AlarmType) Then
                    ListBox4.Items.Clear()
                    For ActionNum = 1 To AlarmsNum(3)
                        ListBox4.Items.Add(TempStr(3, ActionNum - 1))
                    Next
                    Exit For
                End If
            Next AlarmType

            For AlarmType = 0 To 19
                If ActionStr(4, AlarmType) <> TempStr(4, AlarmType) Then
                    ListBox5.Items.Clear()
                    For ActionNum = 1 To AlarmsNum(4)
                        ListBox5.Items.Add(TempStr(4, ActionNum - 1))
                    Next
                    Exit For
                End If
            Next AlarmType
            ' TempStr is a new array on every call, so pointing ActionStr at it leaves the next
            ' call an unchanged record of this pass.
            ActionStr = TempStr

            ' Headers show the item count in the language picked by InitValue(1): 0 simplified
            ' Chinese, 2 traditional Chinese, 1 English. Any other value keeps the previous text.
            If ListBox1.Items.Count = 0 Then
                Label43.Visible = False
                ListBox1.Visible = False
            Else
                If (InitValue(1) = 0) Then
                    Label43.Text = "停机报警 (" & ListBox1.Items.Count & ")"
                ElseIf (InitValue(1) = 2) Then
                    Label43.Text = "停機報警 (" & ListBox1.Items.Count & ")"
                ElseIf (InitValue(1) = 1) Then
                    Label43.Text = "Shutdown (" & ListBox1.Items.Count & ")"
                End If
                Label43.Visible = True
                ' The current BackColor is the only blink state. Each call swaps background and
                ' text colours, so repeated calls make the header alternate red-on-white and
                ' white-on-red.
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
                If (InitValue(1) = 0) Then
                    Label44.Text = "跳闸停机 (" & ListBox2.Items.Count & ")"
                ElseIf (InitValue(1) = 2) Then
                    Label44.Text = "跳閘停機 (" & ListBox2.Items.Count & ")"
                ElseIf (InitValue(1) = 1) Then
                    ' A Label shows && as a single &, so this reads Trip&Stop.
                    Label44.Text = "Trip&&Stop (" & ListBox2.Items.Count & ")"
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
                If (InitValue(1) = 0) Then
                    Label45.Text = "分闸报警 (" & ListBox3.Items.Count & ")"
                ElseIf (InitValue(1) = 2) Then
                    Label45.Text = "分閘報警 (" & ListBox3.Items.Count & ")"
                ElseIf (InitValue(1) = 1) Then
                    Label45.Text = "Trip (" & ListBox3.Items.Count & ")"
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
                If (InitValue(1) = 0) Then
                    Label46.Text = "警告 (" & ListBox4.Items.Count & ")"
                ElseIf (InitValue(1) = 2) Then
                    Label46.Text = "警告 (" & ListBox4.Items.Count & ")"
                ElseIf (InitValue(1) = 1) Then
                    Label46.Text = "Warn (" & ListBox4.Items.Count & ")"
                End If
                Label46.Visible = True
                ' The warning header keeps black text and alternates only its background between
                ' yellow and white.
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
                If (InitValue(1) = 0) Then
                    Label47.Text = "指示 (" & ListBox5.Items.Count & ")"
                ElseIf (InitValue(1) = 2) Then
                    Label47.Text = "指示 (" & ListBox5.Items.Count & ")"
                ElseIf (InitValue(1) = 1) Then
                    Label47.Text = "Indication (" & ListBox5.Items.Count & ")"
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
    ' The twin Frm_实时1_9120 holds the same helpers for the same controls.
    Private Sub SensorName(ByVal str As String)
        ' str selects the stored name: the first sensor reads ModConfig(451 to 460), the second
        ' ModConfig(494 to 503). Any other str leaves t at 0 and changes no label.
        Dim i As Byte = 0
        Dim tmpAnm As UShort = 0
        Dim tmpchar As UShort = 0
        Dim G_T_STR_Specialchar As String
        Dim t As UShort = 0

        G_T_STR_Specialchar = ""

        For i = 0 To 9
            If str = "可编程传感器1" Then
                t = Define.ModConfig(451 + i)
            ElseIf str = "可编程传感器2" Then
                t = Define.ModConfig(494 + i)
            End If

            ' Each word is byte-swapped so its low byte becomes the high byte of tmpAnm. For
            ' example, a stored &H4142 gives tmpAnm &H4241, so the low byte &H42 is handled before
            ' &H41.
            tmpAnm = (t And &HFF) * 256 + (t >> 8)
            '--------------减去汉字数目----------------   
            If tmpchar = 0 Then
                ' A high byte of 250 or more marks a two-byte table code held in one word, with
                ' index (high - 250) * 256 + low. For example, &HFA05 gives index 5, the sixth
                ' character of StrWord. tmpchar = 0 means no half code is waiting from the
                ' previous word.
                If tmpAnm >= 64000 Then
                    t = ((tmpAnm >> 8) - 250) * 256 + (tmpAnm And &HFF)
                    ' The three tables are searched as one list in the order StrWord,
                    ' OtherStrWord, LabelStrWord. An index past all of them becomes two spaces.
                    If t >= (Len(Define.StrWord) + Len(Define.OtherStrWord) + Len(Define.LabelStrWord)) Then
                        G_T_STR_Specialchar = G_T_STR_Specialchar & "  "
                    ElseIf t >= Len(Define.StrWord) + Len(Define.OtherStrWord) Then
                        t = t - Len(Define.StrWord) - Len(Define.OtherStrWord)
                        G_T_STR_Specialchar = G_T_STR_Specialchar & Mid(Define.LabelStrWord, t + 1, 1)
                    ElseIf t >= Len(Define.StrWord) Then
                        t = t - Len(Define.StrWord)
                        G_T_STR_Specialchar = G_T_STR_Specialchar & Mid(Define.OtherStrWord, t + 1, 1)
                    Else
                        G_T_STR_Specialchar = G_T_STR_Specialchar & Mid(Define.StrWord, t + 1, 1)
                    End If
                Else
                    '----------------- 去掉英文
                    G_T_STR_Specialchar = G_T_STR_Specialchar & Chr(tmpAnm >> &H8)
                    ' A low byte of 250 or more is the first half of a code whose second half is
                    ' the next word's high byte. It is therefore held in tmpchar instead of being
                    ' emitted.
                    If (tmpAnm And &HFF) >= 250 Then '如果是汉字 
                        tmpchar = tmpAnm And &HFF
                    Else
                        G_T_STR_Specialchar = G_T_STR_Specialchar & Chr(tmpAnm And &HFF)
                        tmpchar = 0
                    End If
                End If
            Else
                '---------------如果前面有汉字时 这时后面的汉字-----------------------------
                t = (tmpchar - 250) * 256 + (tmpAnm >> &H8)
                ' Completes a code split across two words: the held byte gives the high part and
                ' this word's high byte the low part, looked up in the same three tables. The low
                ' byte is then handled like the second byte of a plain word.
                If t >= Len(Define.StrWord) + Len(Define.OtherStrWord) Then
                    t = t - Len(Define.StrWord) - Len(Define.OtherStrWord)
                    G_T_STR_Specialchar = G_T_STR_Specialchar & Mid(Define.LabelStrWord, t + 1, 1)
                ElseIf t >= Len(Define.StrWord) Then
                    t = t - Len(Define.StrWord)
                    G_T_STR_Specialchar = G_T_STR_Specialchar & Mid(Define.OtherStrWord, t + 1, 1)
                Else
                    G_T_STR_Specialchar = G_T_STR_Specialchar & Mid(Define.StrWord, t + 1, 1)
                End If
                ' A first half still held in tmpchar after the tenth word is never emitted.
                If (tmpAnm And &HFF) >= 250 Then '如果是汉字 
                    tmpchar = tmpAnm And &HFF
                Else
                    G_T_STR_Specialchar = G_T_STR_Specialchar & Chr(tmpAnm And &HFF)
                    tmpchar = 0
                End If

            End If
        Next

        If str = "可编程传感器1" Then
            ' Leading spaces are dropped before display. A name that is blank after trimming gets
            ' the default label in the InitValue(1) language.
            If Len(LTrim(G_T_STR_Specialchar)) = 0 Then    '防止用户还没有设置名称
                If Define.InitValue(1) = 0 Then
                    Label30.Text = "可编程传感器1"
                ElseIf Define.InitValue(1) = 2 Then
                    Label30.Text = "可編程傳感器1"
                ElseIf Define.InitValue(1) = 1 Then
                    Label30.Text = "Configure Sensor 1"
                End If
            Else
                Label30.Text = LTrim(G_T_STR_Specialchar)
            End If
        ElseIf str = "可编程传感器2" Then
            If Len(LTrim(G_T_STR_Specialchar)) = 0 Then    '防止用户还没有设置名称
                If Define.InitValue(1) = 0 Then
                    Label31.Text = "可编程传感器2"
                ElseIf Define.InitValue(1) = 2 Then
                    Label31.Text = "可編程傳感器2"
                ElseIf Define.InitValue(1) = 1 Then
                    Label31.Text = "Configure Sensor 2"
                End If
            Else
                Label31.Text = LTrim(G_T_STR_Specialchar)
            End If
        End If

    End Sub

    Private Sub ControlTypeVisible()
        ' GroupBox9 is always shown. The eight controls below are shown only when
        ' Define.ContorlType is 0 and hidden for any other value.
        GroupBox9.Visible = True

        If Define.ContorlType = 0 Then
            Label123.Visible = True
            Label138.Visible = True
            Label131.Visible = True
            Label139.Visible = True
            Label17.Visible = True
            Label18.Visible = True
            PictureBox30.Visible = True
            PictureBox31.Visible = True
        Else
            Label123.Visible = False
            Label138.Visible = False
            Label131.Visible = False
            Label139.Visible = False
            Label17.Visible = False
            Label18.Visible = False
            PictureBox30.Visible = False
            PictureBox31.Visible = False
        End If

    End Sub

End Class
