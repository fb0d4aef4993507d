' Edits a page-based table of PLC timers kept in the shared PLC_Timer_Data buffer, showing twenty
' timers per tab page, each with a delay value, an output value and a combo-box choice. Each timer
' takes five bytes: the delay as low byte then high byte, the output value the same way, then the
' combo index. When the user switches tabs, Selecting first writes the visible page back into the
' buffer. SelectedIndexChanged then relabels the rows, sets the per-row ranges and reads the new
' page in. Both tab handlers do nothing until isLoad is true, and Linguister sets the captions for
' the chosen language before numbering the rows through setLblText.
Partial Public Class Frm_PLC_Timer
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl

    ''' <summary>
    ''' One control per visible row, indexed 0 to 19; nums holds the delay, numsSecond the output
    ''' value and coms the choice stored in each timer's fifth byte.
    ''' </summary>
    Private nums() As NumericUpDown
    Private numsSecond() As NumericUpDown
    Private coms() As ComboBox
    Private lblNames() As Label
    Private lblUnits() As Label

    ''' <summary>
    ''' Gates both tab handlers so that they leave the buffer and the controls alone until it is
    ''' set.
    ''' </summary>
    Private isLoad As Boolean
    ''' <summary>
    ''' Page whose values the controls currently show; WriteValue uses it as the target, so it must
    ''' still hold the old page while Selecting runs.
    ''' </summary>
    Private Current_pageNum As Integer '页码索引
    ''' <summary>
    ''' 格式化时间显示
    ''' </summary>
    ''' <param name="Sec">显示秒数</param>
    ''' <param name="multiple">显示秒数的倍数</param>
    ''' <returns></returns>
    Private Function DisTime(ByVal Sec As UInt32, Optional ByVal multiple As Decimal = 1) As String
        ' Sec times multiple is treated as a count of minutes and split into days, hours and
        ' minutes, with zero parts after the days left out; for example 90 gives "1h 30min" and
        ' 1500 gives "1d 1h".
        Dim m_totalMin As Decimal
        Dim m_min As UInt16
        m_totalMin = multiple * Sec
        If m_totalMin < 60 Then '小于1小时
            Return m_totalMin & "min"
        ElseIf m_totalMin < 1440 Then '小于一天
            If (m_totalMin Mod 60) = 0 Then
                Return (Int(m_totalMin) \ 60) & "h "
            Else
                Return (Int(m_totalMin) \ 60) & "h " & (m_totalMin Mod 60) & "min"
            End If
        Else
            Dim m_result As String = ""
            m_result = (m_totalMin \ 1440) & "d"
            ' Minutes left over after the whole days; for 1500 this is 60, which then becomes "
            ' 1h" with no minute part.
            m_min = m_totalMin Mod 1440
            If Not m_min = 0 Then
                If Not ((m_min \ 60) = 0) Then
                    m_result &= " " & (m_min \ 60) & "h"
                Else
                    m_result &= ""
                End If
                m_min = m_min Mod 60
                If Not (m_min = 0) Then
                    m_result &= " " & m_min & "min"
                End If
            End If
            Return m_result
        End If
    End Function

    ''' <summary>
    ''' 根据语言设置不同语言显示
    ''' </summary>
    Private Sub Linguister()
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            Me.Text = "定时器"
            Button1.Text = "确定"
            Button2.Text = "取消"
            Label61.Text = "延时时间"
            Label62.Text = "输出时间"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            Me.Text = "定時器"
            Button1.Text = "確定"
            Button2.Text = "取消"
            Label61.Text = "延時時間"
            Label62.Text = "輸出時間"
        Else
            Me.Text = "Timer"
            Button1.Text = "OK"
            Button2.Text = "Cancel"
            Label61.Text = "Delay Time"
            Label62.Text = "Output Time"
        End If
        setLblText()
    End Sub
    ''' <summary>
    ''' 修改label分页显示
    ''' </summary>
    Private Sub setLblText()
        ' Rows are numbered across pages, so tab index 2 shows timers 41 to 60.
        For i As Integer = 0 To 19
            If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
                lblNames(i).Text = "定时器" & TabControl1.SelectedIndex * 20 + i + 1
            ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
                lblNames(i).Text = "定時器" & TabControl1.SelectedIndex * 20 + i + 1
            Else
                lblNames(i).Text = "Timer limit " & TabControl1.SelectedIndex * 20 + i + 1
            End If
        Next
        ' Only rows 10 to 19 change range: on the first page they hold whole minutes up to 65000,
        ' on other pages seconds in tenths up to 6500.0, and both fit the 16-bit stored value.
        If TabControl1.SelectedIndex = 0 Then
            For i As Integer = 0 To 19
                lblUnits(i).Text = "min"
            Next
            For i As Integer = 10 To 19
                nums(i).Maximum = 65000
                nums(i).DecimalPlaces = 0
                nums(i).Increment = 1
                numsSecond(i).Maximum = 65000
                numsSecond(i).DecimalPlaces = 0
                numsSecond(i).Increment = 1
            Next
        Else
            For i As Integer = 0 To 19
                lblUnits(i).Text = "s"
            Next
            For i As Integer = 10 To 19
                nums(i).Maximum = 6500
                nums(i).DecimalPlaces = 1
                nums(i).Increment = 0.1D
                numsSecond(i).Maximum = 6500
                numsSecond(i).DecimalPlaces = 1
                numsSecond(i).Increment = 0.1D
            Next
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not isLoad Then Exit Sub
        Current_pageNum = TabControl1.SelectedIndex
        ' Ranges must be set before ReadValue, because assigning a NumericUpDown Value above its
        ' Maximum throws.
        setLblText()
        ReadValue()
    End Sub

    Private Sub TabControl1_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs)
        If Not isLoad Then Exit Sub
        ' Selecting fires before the index changes, so the page being left is saved under the old
        ' Current_pageNum before SelectedIndexChanged moves it.
        WriteValue()
    End Sub
    ''' <summary>
    ''' 读取定时器值
    ''' </summary>
    Private Sub ReadValue()
        For i As Byte = 0 To 9
            ' A timer's slot starts at (page*20+row)*5, low byte first; page 1 row 3 starts at
            ' 115, and bytes 44 and 1 give 300, shown as 30.0.
            nums(i).Value = ((CUShort(PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 1)) << 8) + PLC_Timer_Data((Current_pageNum * 20 + i) * 5)) / 10
            numsSecond(i).Value = ((CUShort(PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 3)) << 8) + PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 2)) / 10
            ' The fifth byte must be a valid item index for that combo, or setting SelectedIndex
            ' throws.
            coms(i).SelectedIndex = PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 4)
        Next
        If Current_pageNum = 0 Then '第一页倒计时
            For i As Byte = 10 To 19
                ' First-page countdown rows are stored unscaled, matching the whole-minute range
                ' that setLblText gives them.
                nums(i).Value = (CUShort(PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 1)) << 8) + PLC_Timer_Data((Current_pageNum * 20 + i) * 5)
                numsSecond(i).Value = (CUShort(PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 3)) << 8) + PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 2)
                coms(i).SelectedIndex = PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 4)
            Next
        Else
            For i As Byte = 10 To 19
                nums(i).Value = ((CUShort(PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 1)) << 8) + PLC_Timer_Data((Current_pageNum * 20 + i) * 5)) / 10
                numsSecond(i).Value = ((CUShort(PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 3)) << 8) + PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 2)) / 10
                coms(i).SelectedIndex = PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 4)
            Next
        End If
    End Sub
    ''' <summary>
    ''' 写入定时器
    ''' </summary>
    Private Sub WriteValue()
        For i As Byte = 0 To 9
            ' Values are stored in tenths, the reverse of ReadValue: 30.0 becomes 300, split into
            ' low byte 44 by And &HFF and high byte 1 by the shift.
            PLC_Timer_Data((Current_pageNum * 20 + i) * 5) = CLng(nums(i).Value * 10) And &HFF
            PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 1) = CLng(nums(i).Value * 10) >> 8
            PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 2) = CLng(numsSecond(i).Value * 10) And &HFF
            PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 3) = CLng(numsSecond(i).Value * 10) >> 8
            PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 4) = coms(i).SelectedIndex
        Next
        If Current_pageNum = 0 Then '第一页倒计时
            For i As Byte = 10 To 19
                ' Whole minutes are written as they are, so 65000 becomes bytes 232 and 253.
                PLC_Timer_Data((Current_pageNum * 20 + i) * 5) = CLng(nums(i).Value) And &HFF
                PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 1) = CLng(nums(i).Value) >> 8
                PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 2) = CLng(numsSecond(i).Value) And &HFF
                PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 3) = CLng(numsSecond(i).Value) >> 8
                PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 4) = coms(i).SelectedIndex
            Next
        Else
            For i As Byte = 10 To 19
                ' Other pages store their seconds in tenths like rows 0 to 9, so 6500.0 becomes
                ' 65000.
                PLC_Timer_Data((Current_pageNum * 20 + i) * 5) = CLng(nums(i).Value * 10) And &HFF
                PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 1) = CLng(nums(i).Value * 10) >> 8
                PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 2) = CLng(numsSecond(i).Value * 10) And &HFF
                PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 3) = CLng(numsSecond(i).Value * 10) >> 8
                PLC_Timer_Data((Current_pageNum * 20 + i) * 5 + 4) = coms(i).SelectedIndex
            Next
        End If

    End Sub

End Class
