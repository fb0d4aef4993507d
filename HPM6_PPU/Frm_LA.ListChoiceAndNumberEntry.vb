' Lets the user pick options for the form's output lists by radio button or by typed number. Each
' radio handler refills one combo box with either the Output or the OutputAlarm item set and
' selects its first item, but only while ByHand is True. ComboBox2 takes a typed index, which is
' applied on Enter.
Imports Microsoft.Win32
Partial Public Class Frm_LA
    Inherits System.Windows.Forms.Form

    Private Sub RadioButton25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton25.CheckedChanged
        ' The handler does not test the button's Checked state, so it runs both when the button is
        ' checked and when it is cleared. ByHand gates the refill.
        If ByHand = True Then
            ComboBox24.Items.Clear()
            ' RadioButton25 is the only handler in this file for ComboBox24, and it always loads
            ' the Output set.
            Common_HPM6_PPU.AddComboItem(ComboBox24, Output_C, Output_TW, Output_E)
            ComboBox24.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton28.CheckedChanged
        If ByHand = True Then
            ComboBox31.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox31, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            ComboBox31.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton27_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton27.CheckedChanged
        If ByHand = True Then
            ' RadioButton27 and RadioButton28 share ComboBox31. Each one clears the list and
            ' reloads its own set, so the set shown depends on which handler ran last.
            ComboBox31.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox31, Output_C, Output_TW, Output_E)
            ComboBox31.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton30.CheckedChanged
        If ByHand = True Then
            ComboBox23.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox23, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            ComboBox23.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton29.CheckedChanged
        If ByHand = True Then
            ComboBox23.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox23, Output_C, Output_TW, Output_E)
            ComboBox23.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton32.CheckedChanged
        If ByHand = True Then
            ComboBox33.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox33, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            ComboBox33.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton31.CheckedChanged
        If ByHand = True Then
            ComboBox33.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox33, Output_C, Output_TW, Output_E)
            ComboBox33.SelectedIndex = 0
        End If
    End Sub

    Private Sub ComboBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox2.KeyPress
        Dim Combobox As System.Windows.Forms.ComboBox
        Combobox = CType(sender, System.Windows.Forms.ComboBox)

        Try
            ' Only Enter (character 13) commits the typed text. Other keys are left to the default
            ' combo box editing.
            If e.KeyChar = Chr(13) Then
                Dim str As String
                str = Combobox.Text
                ' The text is taken as a zero-based index. With five items, typing "2" selects the
                ' third item, while "7" or "abc" throws and falls to the Catch.
                Combobox.SelectedIndex = CInt(str)
            End If

        Catch ex As Exception

            ' Any failure, whether the text is not numeric or the index is out of range, shows
            ' this message and resets the list to its first item.
            MsgBox(Common_HPM6_PPU.Info(info_Text.文件不存在))
            Combobox.SelectedIndex = 0
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the box does not apply typed text; only Enter in KeyPress does.
    ''' </summary>
    Private Sub ComboBox2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.Leave
    End Sub

    Private Sub ComboBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox2.MouseClick
        Dim Combobox As System.Windows.Forms.ComboBox
        Combobox = CType(sender, System.Windows.Forms.ComboBox)
        ' Selecting the whole text lets a newly typed number replace the old one rather than add
        ' to it.
        Combobox.SelectAll()
    End Sub

End Class
