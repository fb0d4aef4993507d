' Fills two labels with sensor names, sends remote-control codes from button presses, toggles a
' group of indicator controls, and keeps Panel1 centred. SensorName decodes a sensor's ten
' configuration words from Define.ModConfig into text and writes it to Label30 or Label31. When
' the name is blank, it writes a language-specific default instead. Multicontrols_Click turns each
' button press into a code on NorleNix.Common.ComCmd.RemoteControl. ControlTypeVisible shows or
' hides labels and pictures according to Define.ContorlType, and the Resize handler repositions
' Panel1.
Partial Public Class Frm_实时1_9120
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to these controls; Panel1 is repositioned by
    ''' the Resize handler.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label30 and Label31 receive the decoded names of sensor 1 and sensor 2 from SensorName.
    ''' </summary>
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label

    ''' <summary>
    ''' Reads ten 16-bit words: sensor 1 uses ModConfig(451..460), sensor 2 uses
    ''' ModConfig(494..503); any other str writes no label.
    ''' </summary>
    Private Sub SensorName(ByVal str As String)
        Dim i As Byte = 0
        Dim tmpAnm As UShort = 0
        ' tmpchar holds a lead byte (250 or more) left in the second byte of one word, so the next
        ' word's first byte can complete that character; 0 means nothing is pending.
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

            ' Swaps the two bytes so the stored low byte comes first; e.g. t = &H4241 gives tmpAnm
            ' = &H4142, decoded as "A" then "B".
            tmpAnm = (t And &HFF) * 256 + (t >> 8)
            '--------------减去汉字数目----------------   
            If tmpchar = 0 Then
                ' 64000 = 250*256, so this holds when the first byte is a lead byte and the whole
                ' word is one table character; e.g. tmpAnm = &HFB03 gives index (251-250)*256+3 =
                ' 259.
                If tmpAnm >= 64000 Then
                    t = ((tmpAnm >> 8) - 250) * 256 + (tmpAnm And &HFF)
                    ' The index runs across StrWord, then OtherStrWord, then LabelStrWord as one
                    ' sequence, and past all three it becomes two spaces; Mid is 1-based, hence t
                    ' + 1.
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
                    ' A second byte of 250 or more starts a character split across words, so it is
                    ' held rather than emitted; on the tenth word it is dropped when the loop
                    ' ends.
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
                ' The pending lead byte and this word's first byte form the index into the same
                ' three tables; this word's second byte is then handled like a fresh one.
                If t >= Len(Define.StrWord) + Len(Define.OtherStrWord) Then
                    t = t - Len(Define.StrWord) - Len(Define.OtherStrWord)
                    G_T_STR_Specialchar = G_T_STR_Specialchar & Mid(Define.LabelStrWord, t + 1, 1)
                ElseIf t >= Len(Define.StrWord) Then
                    t = t - Len(Define.StrWord)
                    G_T_STR_Specialchar = G_T_STR_Specialchar & Mid(Define.OtherStrWord, t + 1, 1)
                Else
                    G_T_STR_Specialchar = G_T_STR_Specialchar & Mid(Define.StrWord, t + 1, 1)
                End If
                If (tmpAnm And &HFF) >= 250 Then '如果是汉字 
                    tmpchar = tmpAnm And &HFF
                Else
                    G_T_STR_Specialchar = G_T_STR_Specialchar & Chr(tmpAnm And &HFF)
                    tmpchar = 0
                End If

            End If
        Next

        If str = "可编程传感器1" Then
            ' Only leading spaces are trimmed, so a name of spaces alone counts as unset;
            ' InitValue(1) values 0, 2 and 1 pick the default text, and any other value leaves the
            ' label unchanged.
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

    '按键
    Private Sub Multicontrols_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click

        ' sender is assigned to a Button, and the cases below match on Name, so renaming a button
        ' stops its case from matching.
        Dim tmpbut As Button
        tmpbut = sender
        tmpbut.Cursor = Cursors.Hand


        ' Buttons pair up on codes 21 to 26: the odd-numbered one only sets the code, while the
        ' even-numbered one first sets Define.RemoteContorlFlag to 0.
        Select Case tmpbut.Name
            Case "Button1"        '分合闸
                NorleNix.Common.ComCmd.RemoteControl = 21
            Case "Button2"
                Define.RemoteContorlFlag = 0
                NorleNix.Common.ComCmd.RemoteControl = 21
            Case "Button3"   '语音报警
                NorleNix.Common.ComCmd.RemoteControl = 22
            Case "Button4"
                Define.RemoteContorlFlag = 0
                NorleNix.Common.ComCmd.RemoteControl = 22
            Case "Button5"
                NorleNix.Common.ComCmd.RemoteControl = 23
            Case "Button6"
                Define.RemoteContorlFlag = 0
                NorleNix.Common.ComCmd.RemoteControl = 23
            Case "Button7"
                NorleNix.Common.ComCmd.RemoteControl = 24
            Case "Button8"
                Define.RemoteContorlFlag = 0
                NorleNix.Common.ComCmd.RemoteControl = 24
            Case "Button9"
                NorleNix.Common.ComCmd.RemoteControl = 25
            Case "Button10"
                Define.RemoteContorlFlag = 0
                NorleNix.Common.ComCmd.RemoteControl = 25
            Case "Button11"
                NorleNix.Common.ComCmd.RemoteControl = 26
            Case "Button12"
                Define.RemoteContorlFlag = 0
                NorleNix.Common.ComCmd.RemoteControl = 26
        End Select

    End Sub

    Private Sub Frm_实时1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.Width > Panel1.Width Then
            ' With Width 1000 and Panel1.Width 800, Left becomes 100; the division yields a Double
            ' that is rounded into Left.
            Panel1.Left = (Me.Width - Panel1.Width) / 2
        Else
            ' When the form is no wider than the panel, a fixed 10-pixel margin is used instead.
            Panel1.Left = 10
        End If

    End Sub

    ''' <summary>
    ''' GroupBox9 is shown in every case, while the six labels and two pictures are shown only when
    ''' Define.ContorlType is 0 and hidden for any other value.
    ''' </summary>
    Private Sub ControlTypeVisible()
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
