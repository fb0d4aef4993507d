' Lets the user choose, for each of ten outputs, an entry from one of two option lists, and keeps
' each choice as a number in Selects. Each output has a combo box and a pair of radio buttons. The
' combo's SelectedIndexChanged handler stores the index as it is, or with 500 added, depending on
' which button of the pair is checked. Where a button has a CheckedChanged handler here, it
' refills the box from either the OutputAlarm arrays or the Output arrays and reselects the stored
' entry, but only while ByHand is True. A few extra handlers let the user type an index into
' ComboBox4 and confirm it with Enter.
Partial Public Class Frm_Output
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gate for the radio-button handlers below: while it is False they return at once, so changing
    ''' a button reloads no list and changes no selection.
    ''' </summary>
    Private ByHand As Boolean
    ''' <summary>
    ''' One code per output, indexed 0 to 9 by the handlers in this class. A value below 500 is a
    ''' plain list index, and 500 or more is the index plus 500. As a UInt16 it holds no negative
    ''' values.
    ''' </summary>
    Private Selects() As UInt16
    ''' <summary>
    ''' Option buttons used in pairs, one pair per combo box. In each pair the even-numbered button
    ''' stores the plain index and the odd-numbered one stores the index plus 500. RadioButton1 and
    ''' RadioButton2 are the reverse, where RadioButton2 adds 500.
    ''' </summary>
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Selects(0) to Selects(9) belong in turn to ComboBox2, ComboBox4, ComboBox6, ComboBox8,
    ''' ComboBox10, ComboBox12, ComboBox112, ComboBox115, ComboBox118 and ComboBox121.
    ''' </summary>
    Friend WithEvents ComboBox118 As UserControl.MyCombobox
    Friend WithEvents ComboBox2 As UserControl.MyCombobox
    Friend WithEvents ComboBox112 As UserControl.MyCombobox
    Friend WithEvents ComboBox10 As UserControl.MyCombobox
    Friend WithEvents ComboBox6 As UserControl.MyCombobox
    Friend WithEvents ComboBox121 As UserControl.MyCombobox
    Friend WithEvents ComboBox12 As UserControl.MyCombobox
    Friend WithEvents ComboBox115 As UserControl.MyCombobox
    Friend WithEvents ComboBox8 As UserControl.MyCombobox
    ''' <summary> 開關量##  0為常閉 1為常開,大於500為黃色底報警輸出設定 </summary>

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Refills ComboBox4 from the three Output arrays passed to AddComboItem, then reselects
        ' the stored entry. A code of 500 or more is first reduced by 500, so Selects(1) = 503 and
        ' Selects(1) = 3 both select index 3.
        If ByHand = True Then
            ComboBox4.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox4, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ' Either branch needs the restored index to fall inside the newly loaded list, because
            ' setting SelectedIndex past the last item throws ArgumentOutOfRangeException.
            If Selects(1) >= 500 Then
                ComboBox4.SelectedIndex = Selects(1) - 500
            Else
                ComboBox4.SelectedIndex = Selects(1)
            End If

        End If

    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        ' Same pattern for output 2, but loading the OutputAlarm arrays. Checked is never tested,
        ' so this runs whenever RadioButton6 changes state, whether it becomes checked or
        ' unchecked.
        If ByHand = True Then
            ComboBox6.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox6, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            If Selects(2) >= 500 Then
                ComboBox6.SelectedIndex = Selects(2) - 500
            Else
                ComboBox6.SelectedIndex = Selects(2)
            End If
        End If
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ' Counterpart of the RadioButton6 handler that loads the Output arrays into ComboBox6. The
        ' index restored is the same under both buttons, because the 500 offset is stripped either
        ' way.
        If ByHand = True Then
            ComboBox6.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox6, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            If Selects(2) >= 500 Then
                ComboBox6.SelectedIndex = Selects(2) - 500
            Else
                ComboBox6.SelectedIndex = Selects(2)
            End If
        End If
    End Sub
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        ' OutputAlarm list for ComboBox8, restoring from Selects(3); for example, 507 and 7 both
        ' give index 7.
        If ByHand = True Then
            ComboBox8.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox8, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            If Selects(3) >= 500 Then
                ComboBox8.SelectedIndex = Selects(3) - 500
            Else
                ComboBox8.SelectedIndex = Selects(3)
            End If
        End If
    End Sub
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        ' Output list for ComboBox8. Both ComboBox8 handlers read Selects(3) before
        ' ComboBox8_SelectedIndexChanged can re-encode it under the newly checked button.
        If ByHand = True Then
            ComboBox8.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox8, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            If Selects(3) >= 500 Then
                ComboBox8.SelectedIndex = Selects(3) - 500
            Else
                ComboBox8.SelectedIndex = Selects(3)
            End If
        End If
    End Sub
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        ' OutputAlarm list for ComboBox10, with the selection restored from Selects(4).
        If ByHand = True Then
            ComboBox10.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox10, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            If Selects(4) >= 500 Then
                ComboBox10.SelectedIndex = Selects(4) - 500
            Else
                ComboBox10.SelectedIndex = Selects(4)
            End If
        End If
    End Sub
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        ' Output list for ComboBox10. A stored 500 restores index 0, the first item.
        If ByHand = True Then
            ComboBox10.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox10, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            If Selects(4) >= 500 Then
                ComboBox10.SelectedIndex = Selects(4) - 500
            Else
                ComboBox10.SelectedIndex = Selects(4)
            End If
        End If
    End Sub
    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        ' OutputAlarm list for ComboBox12, with the selection restored from Selects(5).
        If ByHand = True Then
            ComboBox12.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox12, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            If Selects(5) >= 500 Then
                ComboBox12.SelectedIndex = Selects(5) - 500
            Else
                ComboBox12.SelectedIndex = Selects(5)
            End If
        End If
    End Sub
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        ' Output list for ComboBox12, read back from Selects(5) with any 500 offset removed.
        If ByHand = True Then
            ComboBox12.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox12, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            If Selects(5) >= 500 Then
                ComboBox12.SelectedIndex = Selects(5) - 500
            Else
                ComboBox12.SelectedIndex = Selects(5)
            End If
        End If
    End Sub
    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        ' ComboBox112 belongs to Selects(6), not to a sixth-numbered box; this handler loads the
        ' OutputAlarm arrays.
        If ByHand = True Then
            ComboBox112.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox112, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            If Selects(6) >= 500 Then
                ComboBox112.SelectedIndex = Selects(6) - 500
            Else
                ComboBox112.SelectedIndex = Selects(6)
            End If
        End If
    End Sub
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        ' Output arrays for ComboBox112, with Selects(6) decoded in the same way as the other
        ' handlers.
        If ByHand = True Then
            ComboBox112.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox112, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            If Selects(6) >= 500 Then
                ComboBox112.SelectedIndex = Selects(6) - 500
            Else
                ComboBox112.SelectedIndex = Selects(6)
            End If
        End If
    End Sub
    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        ' ComboBox115 belongs to Selects(7); this handler loads the OutputAlarm arrays.
        If ByHand = True Then
            ComboBox115.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox115, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            If Selects(7) >= 500 Then
                ComboBox115.SelectedIndex = Selects(7) - 500
            Else
                ComboBox115.SelectedIndex = Selects(7)
            End If
        End If
    End Sub
    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        ' Output arrays for ComboBox115, with the selection restored from Selects(7).
        If ByHand = True Then
            ComboBox115.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox115, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            If Selects(7) >= 500 Then
                ComboBox115.SelectedIndex = Selects(7) - 500
            Else
                ComboBox115.SelectedIndex = Selects(7)
            End If
        End If
    End Sub
    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        ' ComboBox118 belongs to Selects(8); this handler loads the OutputAlarm arrays.
        If ByHand = True Then
            ComboBox118.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox118, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            If Selects(8) >= 500 Then
                ComboBox118.SelectedIndex = Selects(8) - 500
            Else
                ComboBox118.SelectedIndex = Selects(8)
            End If
        End If
    End Sub
    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        ' Output arrays for ComboBox118, with the selection restored from Selects(8).
        If ByHand = True Then
            ComboBox118.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox118, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            If Selects(8) >= 500 Then
                ComboBox118.SelectedIndex = Selects(8) - 500
            Else
                ComboBox118.SelectedIndex = Selects(8)
            End If
        End If
    End Sub
    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        ' ComboBox121 belongs to Selects(9), the last slot; this handler loads the OutputAlarm
        ' arrays.
        If ByHand = True Then
            ComboBox121.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox121, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            If Selects(9) >= 500 Then
                ComboBox121.SelectedIndex = Selects(9) - 500
            Else
                ComboBox121.SelectedIndex = Selects(9)
            End If
        End If
    End Sub
    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        ' Output arrays for ComboBox121, with the selection restored from Selects(9).
        If ByHand = True Then
            ComboBox121.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox121, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            If Selects(9) >= 500 Then
                ComboBox121.SelectedIndex = Selects(9) - 500
            Else
                ComboBox121.SelectedIndex = Selects(9)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handles ComboBox4. When Enter is pressed, the text typed into the box
    ''' is taken as an item index, so typing 2 and pressing Enter selects the third item.
    ''' </summary>
    Private Sub ComboBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox4.KeyPress
        Dim cbx As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
        Try
            If e.KeyChar = Chr(13) Then
                Dim str As String
                str = cbx.Text
                ' The String is converted to Integer implicitly. Text that is not a number raises
                ' InvalidCastException, and a number outside -1 to Items.Count - 1 raises
                ' ArgumentOutOfRangeException; both end up in the Catch block.
                cbx.SelectedIndex = str
            End If
        Catch ex As Exception
            ' Any failure shows the message Info returns for the 文件不存在 entry, then falls back to
            ' the first item. That fallback itself needs the list to be non-empty.
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.文件不存在))
            cbx.SelectedIndex = 0
        End Try
    End Sub
    ''' <summary>
    ''' comboBox離開編輯區，存所選的值
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ComboBox2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.Leave

    End Sub
    ''' <summary>
    ''' 單擊時，一下讀取所有的文字，再輸入文字
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ComboBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox4.MouseClick
        ' Selecting all of the edit text on click means the next keystrokes replace it, which fits
        ' the type-an-index-then-Enter entry handled on KeyPress.
        Dim cbx As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
        cbx.SelectAll()
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Selects(0) records the index as it is under RadioButton1 and with 500 added under
        ' RadioButton2. With neither button checked, the stored code is left unchanged. For
        ' example, index 4 with RadioButton2 checked stores 504.
        If RadioButton1.Checked = True Then
            Selects(0) = ComboBox2.SelectedIndex
        ElseIf RadioButton2.Checked = True Then
            Selects(0) = ComboBox2.SelectedIndex + 500
        End If
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' RadioButton3 is the button that loads the Output arrays, and here it also stores the
        ' index plus 500. The RadioButton3 handler can therefore recover the index by subtracting
        ' 500.
        If RadioButton4.Checked = True Then
            Selects(1) = ComboBox4.SelectedIndex
        ElseIf RadioButton3.Checked = True Then
            Selects(1) = ComboBox4.SelectedIndex + 500
        End If
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        ' RadioButton6, which loads the OutputAlarm arrays, stores the plain index; RadioButton5,
        ' which loads the Output arrays, stores the index plus 500.
        If RadioButton6.Checked = True Then
            Selects(2) = ComboBox6.SelectedIndex
        ElseIf RadioButton5.Checked = True Then
            Selects(2) = ComboBox6.SelectedIndex + 500
        End If
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        ' Same encoding for Selects(3): index 2 stores 2 under RadioButton8 and 502 under
        ' RadioButton7.
        If RadioButton8.Checked = True Then
            Selects(3) = ComboBox8.SelectedIndex
        ElseIf RadioButton7.Checked = True Then
            Selects(3) = ComboBox8.SelectedIndex + 500
        End If
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        ' Selects(4) follows the same rule, with RadioButton10 for the plain index and
        ' RadioButton9 for the index plus 500.
        If RadioButton10.Checked = True Then
            Selects(4) = ComboBox10.SelectedIndex
        ElseIf RadioButton9.Checked = True Then
            Selects(4) = ComboBox10.SelectedIndex + 500
        End If
    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        ' Selects(5) is written as the plain index under RadioButton12 and as the index plus 500
        ' under RadioButton11.
        If RadioButton12.Checked = True Then
            Selects(5) = ComboBox12.SelectedIndex
        ElseIf RadioButton11.Checked = True Then
            Selects(5) = ComboBox12.SelectedIndex + 500
        End If
    End Sub

    Private Sub ComboBox112_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox112.SelectedIndexChanged
        ' Selects(6) is written from ComboBox112, plain under RadioButton14 and with 500 added
        ' under RadioButton13.
        If RadioButton14.Checked = True Then
            Selects(6) = ComboBox112.SelectedIndex
        ElseIf RadioButton13.Checked = True Then
            Selects(6) = ComboBox112.SelectedIndex + 500
        End If
    End Sub

    Private Sub ComboBox115_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox115.SelectedIndexChanged
        ' Selects(7) is written from ComboBox115, plain under RadioButton16 and with 500 added
        ' under RadioButton15.
        If RadioButton16.Checked = True Then
            Selects(7) = ComboBox115.SelectedIndex
        ElseIf RadioButton15.Checked = True Then
            Selects(7) = ComboBox115.SelectedIndex + 500
        End If
    End Sub

    Private Sub ComboBox118_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox118.SelectedIndexChanged
        ' Selects(8) is written from ComboBox118, plain under RadioButton18 and with 500 added
        ' under RadioButton17.
        If RadioButton18.Checked = True Then
            Selects(8) = ComboBox118.SelectedIndex
        ElseIf RadioButton17.Checked = True Then
            Selects(8) = ComboBox118.SelectedIndex + 500
        End If
    End Sub

    Private Sub ComboBox121_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox121.SelectedIndexChanged
        ' Selects(9), the last slot, is written from ComboBox121, plain under RadioButton20 and
        ' with 500 added under RadioButton19.
        If RadioButton20.Checked = True Then
            Selects(9) = ComboBox121.SelectedIndex
        ElseIf RadioButton19.Checked = True Then
            Selects(9) = ComboBox121.SelectedIndex + 500
        End If
    End Sub
End Class
