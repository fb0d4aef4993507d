' Holds the event handlers for the input settings form. JC_ITEM rejects a combo box choice that
' another slot already holds in the shared selectindex list, and puts the box back to the index
' kept in its Tag. The track bars show their value as seconds on a matching label. The cboStr and
' ComboBox2–8 boxes show grey placeholder text when left empty and clear it on click. The cboInput
' boxes let a typed number be applied as the selected index with Enter. ScrollToControl and the
' MouseEnter focus move work together so that focus changes never scroll the form.
Partial Class Frm_Input
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When True, JC_ITEM skips the duplicate check, so code that sets several boxes at once does
    ''' not trigger warnings.
    ''' </summary>
    Dim read As Boolean
    ''' <summary>
    ''' Set only in cboInput_1_KeyPress, and only after a typed index has been applied without an
    ''' exception.
    ''' </summary>
    Dim byHand As Boolean

    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TrackBar10 As UserControl.MyTrackBar
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TrackBar9 As UserControl.MyTrackBar
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TrackBar8 As UserControl.MyTrackBar
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TrackBar7 As UserControl.MyTrackBar
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TrackBar6 As UserControl.MyTrackBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TrackBar5 As UserControl.MyTrackBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TrackBar4 As UserControl.MyTrackBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TrackBar3 As UserControl.MyTrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TrackBar2 As UserControl.MyTrackBar
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As UserControl.MyTrackBar

    Private Sub JC_ITEM(ByVal ComBox1 As System.Windows.Forms.ComboBox, ByVal Num_copy As Byte)
        If read = True Then
            Exit Sub
        End If
        Dim i As UInt32
        Dim j As Byte
        Dim item_copy As Byte

        ' j is the position in selectindex being compared, so it matches the slot number the
        ' caller passes as Num_copy.
        j = 0
        For Each i In selectindex
            ' Checks for a match against every other slot; the caller's own slot (j = Num_copy) is
            ' skipped, so keeping its current value is never flagged.
            If ComBox1.SelectedIndex = i And Not Num_copy = j Then
                ' Indexes 0 and 1 may repeat freely; only choices above 1 count as duplicates.
                If ComBox1.SelectedIndex > 1 Then
                    ' Positions map to three groups of slots numbered from 1: 0–19 become 1–20,
                    ' 20–35 become 1–16, and 36 onward restart at 1. For example, j = 22 is
                    ' reported as slot 3 of the second group.
                    If j < 20 Then
                        item_copy = j + 1
                        MsgBox(Info(info_Text.同样的设置已经存在输入口) + " " + CStr(item_copy), MsgBoxStyle.Exclamation, Info(info_Text.警告))
                    ElseIf j < 36 Then
                        item_copy = j - 19
                        MsgBox(Info(info_Text.同样的设置已经存在DIN16_1输入口) + " " + CStr(item_copy), MsgBoxStyle.Exclamation, Info(info_Text.警告))
                    Else
                        item_copy = j - 35
                        MsgBox(Info(info_Text.同样的设置已经存在DIN16_2输入口) + " " + CStr(item_copy), MsgBoxStyle.Exclamation, Info(info_Text.警告))
                    End If
                    ' Restores the index held in the box's Tag and stops at the first clash, so at
                    ' most one warning is shown per change.
                    ComBox1.SelectedIndex = ComBox1.Tag
                    Exit Sub
                End If
            End If
            j = j + 1
        Next
    End Sub
    ''' <summary>
    ''' The track bar value counts tenths of a second: a value of 25 displays as "2.5s". The
    ''' handlers below apply the same rule to their own label.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        Label19.Text = Format(TrackBar1.Value / 10, "0.0") & "s"
    End Sub
    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        Label3.Text = Format(TrackBar2.Value / 10, "0.0") & "s"
    End Sub
    Private Sub TrackBar3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        Label5.Text = Format(TrackBar3.Value / 10, "0.0") & "s"
    End Sub
    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
        Label7.Text = Format(TrackBar4.Value / 10, "0.0") & "s"
    End Sub
    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        Label9.Text = Format(TrackBar5.Value / 10, "0.0") & "s"
    End Sub
    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        Label11.Text = Format(TrackBar6.Value / 10, "0.0") & "s"
    End Sub
    Private Sub TrackBar7_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar7.Scroll
        Label27.Text = Format(TrackBar7.Value / 10, "0.0") & "s"
    End Sub
    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        Label31.Text = Format(TrackBar8.Value / 10, "0.0") & "s"
    End Sub
    Private Sub TrackBar9_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar9.Scroll
        Label35.Text = Format(TrackBar9.Value / 10, "0.0") & "s"
    End Sub
    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        Label39.Text = Format(TrackBar10.Value / 10, "0.0") & "s"
    End Sub


    Private Sub cboStr_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboStr_1.MouseClick, cboStr_2.MouseClick, cboStr_3.MouseClick, cboStr_4.MouseClick, cboStr_5.MouseClick, cboStr_6.MouseClick, cboStr_7.MouseClick, cboStr_8.MouseClick, cboStr_9.MouseClick, cboStr_10.MouseClick
        Dim ObjectName As ComboBox = CType(sender, ComboBox)

        ' Clears the placeholder only when it is still showing, so clicking into real text leaves
        ' it intact.
        If ObjectName.Text = Info1(info_Text.输入显示内容) Then
            ObjectName.Text = ""
            ObjectName.ForeColor = System.Drawing.Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Same placeholder handling as for cboStr, but these boxes use info_Text_E(47) as their
    ''' placeholder text.
    ''' </summary>
    Private Sub ComboBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
                                 ComboBox8.MouseClick, ComboBox7.MouseClick, _
                                            ComboBox6.MouseClick, ComboBox5.MouseClick, _
                                            ComboBox4.MouseClick, ComboBox3.MouseClick, ComboBox2.MouseClick
        Dim ObjectName As ComboBox = CType(sender, ComboBox)
        If ObjectName.Text = info_Text_E(47) Then
            ObjectName.Text = ""
            ObjectName.ForeColor = System.Drawing.Color.Black
        End If
    End Sub
    Private Sub cboStr_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStr_1.TextChanged, cboStr_2.TextChanged, cboStr_3.TextChanged, cboStr_4.TextChanged, cboStr_5.TextChanged, cboStr_6.TextChanged, cboStr_7.TextChanged, cboStr_8.TextChanged, cboStr_9.TextChanged, cboStr_10.TextChanged
        Dim ObjectName As ComboBox = CType(sender, ComboBox)
        ' Skips the length check while the placeholder is shown, so only text the user typed is
        ' passed to ChkTxtMaxByte_UTF8 with 30.
        If ObjectName.Text <> Info1(info_Text.输入显示内容) Then
            ChkTxtMaxByte_UTF8(sender, 30)
        End If
    End Sub
    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                                 Handles ComboBox8.TextChanged, ComboBox7.TextChanged, _
                                            ComboBox6.TextChanged, ComboBox5.TextChanged, _
                                            ComboBox4.TextChanged, ComboBox3.TextChanged, ComboBox2.TextChanged
        Dim ObjectName As ComboBox = CType(sender, ComboBox)
        ' Same as the cboStr check, but against this group's placeholder.
        If ObjectName.Text <> info_Text_E(47) Then
            ChkTxtMaxByte_UTF8(sender, 30)
        End If
    End Sub
    Private Sub Frm_Input_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ' Moves focus to CheckBox1 whenever the pointer enters the form, so a combo box does not
        ' keep focus while the form is scrolled.
        CheckBox1.Focus()
    End Sub
    ''' <summary>
    ''' WinForms calls this when a control gains focus, to decide where to scroll. Returning the
    ''' current position keeps the view still, so focus changes, including the one in
    ''' Frm_Input_MouseEnter, never make the form jump.
    ''' </summary>
    Protected Overloads Overrides Function ScrollToControl(ByVal activeControl As Control) As Point
        Return Me.AutoScrollPosition
    End Function
    Private Sub cboStr_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStr_1.LostFocus, cboStr_2.LostFocus, cboStr_3.LostFocus, cboStr_4.LostFocus, cboStr_5.LostFocus, cboStr_6.LostFocus, cboStr_7.LostFocus, cboStr_8.LostFocus, cboStr_9.LostFocus, cboStr_10.LostFocus
        Dim ObjectName As ComboBox = CType(sender, ComboBox)
        ' Text that is empty after trimming, including spaces only, counts as empty. It is
        ' replaced by the grey placeholder, which the MouseClick and TextChanged handlers then
        ' recognise.
        If Len(Trim(ObjectName.Text)) = 0 Then
            ObjectName.Text = Info1(info_Text.输入显示内容)
            ObjectName.ForeColor = System.Drawing.Color.FromArgb(124, 124, 124)
        Else
            ObjectName.ForeColor = System.Drawing.Color.Black
        End If
    End Sub
    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
                                   Handles ComboBox8.LostFocus, ComboBox7.LostFocus, _
                                           ComboBox6.LostFocus, ComboBox5.LostFocus, _
                                           ComboBox4.LostFocus, ComboBox3.LostFocus, ComboBox2.LostFocus
        Dim ObjectName As ComboBox = CType(sender, ComboBox)
        If Len(Trim(ObjectName.Text)) = 0 Then
            ObjectName.Text = info_Text_E(47)
            ObjectName.ForeColor = System.Drawing.Color.FromArgb(124, 124, 124)
        Else
            ObjectName.ForeColor = System.Drawing.Color.Black
        End If
    End Sub


    Private Sub cboInput_1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboInput_1.KeyPress, cboInput_2.KeyPress, cboInput_3.KeyPress, cboInput_4.KeyPress, cboInput_5.KeyPress, cboInput_6.KeyPress, cboInput_7.KeyPress, cboInput_8.KeyPress, cboInput_9.KeyPress, cboInput_10.KeyPress

        Dim ObjectName As ComboBox = CType(sender, ComboBox)
        Try
            ' Only Enter (character 13) applies the text; other keys just edit it.
            If e.KeyChar = Chr(13) Then
                Dim readvdcstr As String
                readvdcstr = ObjectName.Text
                ' The typed string is converted implicitly to an index. Text that is not a number,
                ' or a number outside the item range, throws, and the Catch resets the box to item
                ' 0. Because setting SelectedIndex raises SelectedIndexChanged, byHand is still
                ' unchanged while that event runs.
                ObjectName.SelectedIndex = readvdcstr
                byHand = True
            End If
        Catch ex As Exception
            MsgBox(Info(info_Text.文件不存在))
            ObjectName.SelectedIndex = 0
        End Try

    End Sub
    Private Sub cboInput_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboInput_1.Leave, cboInput_2.Leave, cboInput_3.Leave, cboInput_4.Leave, cboInput_5.Leave, cboInput_6.Leave, cboInput_7.Leave, cboInput_8.Leave, cboInput_9.Leave, cboInput_10.Leave
    End Sub
    Private Sub cboInput_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboInput_1.MouseClick, cboInput_2.MouseClick, cboInput_3.MouseClick, cboInput_4.MouseClick, cboInput_5.MouseClick, cboInput_6.MouseClick, cboInput_7.MouseClick, cboInput_8.MouseClick, cboInput_9.MouseClick, cboInput_10.MouseClick
        Dim ObjectName As ComboBox = CType(sender, ComboBox)
        ' Selects the whole text on click, so a new number typed afterwards replaces the old one
        ' instead of being appended.
        ObjectName.SelectAll()
    End Sub
End Class
