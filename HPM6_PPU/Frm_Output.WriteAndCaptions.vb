' Moves the output-port settings shown on this form into the shared configuration blocks, and
' keeps the form's captions and note boxes in step with the language. WriteValue reads ten output
' rows and writes them into BigConfig_1950, BigConfig_5000, BigConfig_5500, BigConfig_10000 and
' BigConfig_20000. Each row has a selection combo, an alarm/function radio pair, technician and
' operator checkboxes, and two note combos. Offsets are shifted by PYindex and DIN16Num. Empty
' note boxes show a gray placeholder that click handlers clear, and GetStr blanks it before
' storing. The radio handlers refill a row's selection combo only while ByHand is set.
Option Strict Off
Option Explicit On

Imports NorleNix.Common

Partial Public Class Frm_Output
	Inherits System.Windows.Forms.Form

#Region "写入参数"
	''' <summary>
	''' Handles rows 0 to 9 in four passes: selection index, content through setContent, permission
	''' bits (administrators only), then the two note texts. Everything sits in one Try, so an
	''' exception stops the remaining writes but leaves the ones already made in the configuration
	''' blocks.
	''' </summary>
	Private Sub WriteValue()
		Try

			' Each row owns every fourth ConfigList entry, shifted by PYindex. With PYindex = 1,
			' row 0 (ComboBox1) goes to entry 1 and row 9 (ComboBox120) to entry 37. SelectedIndex
			' is -1 when nothing is selected, and that is the value assigned.
			BigConfig_1950.ConfigList(0 + PYindex).IndataValue = ComboBox1.SelectedIndex
			BigConfig_1950.ConfigList(4 + PYindex).IndataValue = ComboBox3.SelectedIndex
			BigConfig_1950.ConfigList(8 + PYindex).IndataValue = ComboBox5.SelectedIndex
			BigConfig_1950.ConfigList(12 + PYindex).IndataValue = ComboBox7.SelectedIndex
			BigConfig_1950.ConfigList(16 + PYindex).IndataValue = ComboBox9.SelectedIndex
			BigConfig_1950.ConfigList(20 + PYindex).IndataValue = ComboBox11.SelectedIndex
			BigConfig_1950.ConfigList(24 + PYindex).IndataValue = ComboBox111.SelectedIndex
			BigConfig_1950.ConfigList(28 + PYindex).IndataValue = ComboBox114.SelectedIndex
			BigConfig_1950.ConfigList(32 + PYindex).IndataValue = ComboBox117.SelectedIndex
			BigConfig_1950.ConfigList(36 + PYindex).IndataValue = ComboBox120.SelectedIndex

			' The second argument is the row number 0 to 9. Of each radio pair, the first is the
			' one Linguister captions Alarm and the second the one it captions Function.
			setContent(ComboBox2, 0, RadioButton1, RadioButton2)
			setContent(ComboBox4, 1, RadioButton4, RadioButton3)
			setContent(ComboBox6, 2, RadioButton6, RadioButton5)
			setContent(ComboBox8, 3, RadioButton8, RadioButton7)
			setContent(ComboBox10, 4, RadioButton10, RadioButton9)
			setContent(ComboBox12, 5, RadioButton12, RadioButton11)
			setContent(ComboBox112, 6, RadioButton14, RadioButton13)
			setContent(ComboBox115, 7, RadioButton16, RadioButton15)
			setContent(ComboBox118, 8, RadioButton18, RadioButton17)
			setContent(ComboBox121, 9, RadioButton20, RadioButton19)

			'写入15个Bits
			'In5000为技术员，In5500为操作员权限
			'Out载体为希望写入的BigConfig
			'OutAdd为首个Bit的bit位置
			If UserQX = 9 Then  '只有管理员才能修改相关信息
				' Each row makes four calls. The technician checkbox goes to BigConfig_5000 and
				' the operator checkbox to BigConfig_5500. Each is written once for the row's
				' BigConfig_1950 entry (same 4-wide stride plus PYindex, with 64 and 4). Each is
				' written again for entry 40 + row + DIN16Num * 10 of BigConfig_10000 or
				' BigConfig_20000 (with 228 and 1). Example: DIN16Num = 2 and row 3 give entry 63.
				writeLevel(BigConfig_1950, 0 + PYindex, BigConfig_5000, 64, CheckBox1.Checked, 4)
				writeLevel(BigConfig_1950, 0 + PYindex, BigConfig_5500, 64, CheckBox2.Checked, 4)
				writeLevel(BigConfig_10000, 40 + DIN16Num * 10, BigConfig_5000, 228, CheckBox1.Checked, 1)
				writeLevel(BigConfig_20000, 40 + DIN16Num * 10, BigConfig_5500, 228, CheckBox2.Checked, 1)

				' Row 1 takes CheckBox4 as technician and CheckBox3 as operator. From this row on,
				' the even-numbered box is the technician one, unlike row 0 where CheckBox1 is
				' technician and CheckBox2 operator.
				writeLevel(BigConfig_1950, 4 + PYindex, BigConfig_5000, 64, CheckBox4.Checked, 4)
				writeLevel(BigConfig_1950, 4 + PYindex, BigConfig_5500, 64, CheckBox3.Checked, 4)
				writeLevel(BigConfig_10000, 41 + DIN16Num * 10, BigConfig_5000, 228, CheckBox4.Checked, 1)
				writeLevel(BigConfig_20000, 41 + DIN16Num * 10, BigConfig_5500, 228, CheckBox3.Checked, 1)

				writeLevel(BigConfig_1950, 8 + PYindex, BigConfig_5000, 64, CheckBox6.Checked, 4)
				writeLevel(BigConfig_1950, 8 + PYindex, BigConfig_5500, 64, CheckBox5.Checked, 4)
				writeLevel(BigConfig_10000, 42 + DIN16Num * 10, BigConfig_5000, 228, CheckBox6.Checked, 1)
				writeLevel(BigConfig_20000, 42 + DIN16Num * 10, BigConfig_5500, 228, CheckBox5.Checked, 1)

				writeLevel(BigConfig_1950, 12 + PYindex, BigConfig_5000, 64, CheckBox8.Checked, 4)
				writeLevel(BigConfig_1950, 12 + PYindex, BigConfig_5500, 64, CheckBox7.Checked, 4)
				writeLevel(BigConfig_10000, 43 + DIN16Num * 10, BigConfig_5000, 228, CheckBox8.Checked, 1)
				writeLevel(BigConfig_20000, 43 + DIN16Num * 10, BigConfig_5500, 228, CheckBox7.Checked, 1)

				writeLevel(BigConfig_1950, 16 + PYindex, BigConfig_5000, 64, CheckBox10.Checked, 4)
				writeLevel(BigConfig_1950, 16 + PYindex, BigConfig_5500, 64, CheckBox9.Checked, 4)
				writeLevel(BigConfig_10000, 44 + DIN16Num * 10, BigConfig_5000, 228, CheckBox10.Checked, 1)
				writeLevel(BigConfig_20000, 44 + DIN16Num * 10, BigConfig_5500, 228, CheckBox9.Checked, 1)

				writeLevel(BigConfig_1950, 20 + PYindex, BigConfig_5000, 64, CheckBox12.Checked, 4)
				writeLevel(BigConfig_1950, 20 + PYindex, BigConfig_5500, 64, CheckBox11.Checked, 4)
				writeLevel(BigConfig_10000, 45 + DIN16Num * 10, BigConfig_5000, 228, CheckBox12.Checked, 1)
				writeLevel(BigConfig_20000, 45 + DIN16Num * 10, BigConfig_5500, 228, CheckBox11.Checked, 1)

				writeLevel(BigConfig_1950, 24 + PYindex, BigConfig_5000, 64, CheckBox14.Checked, 4)
				writeLevel(BigConfig_1950, 24 + PYindex, BigConfig_5500, 64, CheckBox13.Checked, 4)
				writeLevel(BigConfig_10000, 46 + DIN16Num * 10, BigConfig_5000, 228, CheckBox14.Checked, 1)
				writeLevel(BigConfig_20000, 46 + DIN16Num * 10, BigConfig_5500, 228, CheckBox13.Checked, 1)

				writeLevel(BigConfig_1950, 28 + PYindex, BigConfig_5000, 64, CheckBox16.Checked, 4)
				writeLevel(BigConfig_1950, 28 + PYindex, BigConfig_5500, 64, CheckBox15.Checked, 4)
				writeLevel(BigConfig_10000, 47 + DIN16Num * 10, BigConfig_5000, 228, CheckBox16.Checked, 1)
				writeLevel(BigConfig_20000, 47 + DIN16Num * 10, BigConfig_5500, 228, CheckBox15.Checked, 1)

				writeLevel(BigConfig_1950, 32 + PYindex, BigConfig_5000, 64, CheckBox18.Checked, 4)
				writeLevel(BigConfig_1950, 32 + PYindex, BigConfig_5500, 64, CheckBox17.Checked, 4)
				writeLevel(BigConfig_10000, 48 + DIN16Num * 10, BigConfig_5000, 228, CheckBox18.Checked, 1)
				writeLevel(BigConfig_20000, 48 + DIN16Num * 10, BigConfig_5500, 228, CheckBox17.Checked, 1)

				writeLevel(BigConfig_1950, 36 + PYindex, BigConfig_5000, 64, CheckBox20.Checked, 4)
				writeLevel(BigConfig_1950, 36 + PYindex, BigConfig_5500, 64, CheckBox19.Checked, 4)
				writeLevel(BigConfig_10000, 49 + DIN16Num * 10, BigConfig_5000, 228, CheckBox20.Checked, 1)
				writeLevel(BigConfig_20000, 49 + DIN16Num * 10, BigConfig_5500, 228, CheckBox19.Checked, 1)
			End If

			' These writes run for every user, not just administrators. Each note takes a 15-wide
			' slot starting at (40 + row + DIN16Num * 10) * 15. With DIN16Num = 0, row 0 starts at
			' 600 and row 9 at 735. With DIN16Num = 1, row 0 starts at 750, directly after it.
			string2Config(GetStr(cboStr_1.Text), BigConfig_10000, (40 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(cboStr_2.Text), BigConfig_10000, (41 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(cboStr_3.Text), BigConfig_10000, (42 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(cboStr_4.Text), BigConfig_10000, (43 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(cboStr_5.Text), BigConfig_10000, (44 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(cboStr_6.Text), BigConfig_10000, (45 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(cboStr_7.Text), BigConfig_10000, (46 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(cboStr_8.Text), BigConfig_10000, (47 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(cboStr_9.Text), BigConfig_10000, (48 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(cboStr_10.Text), BigConfig_10000, (49 + DIN16Num * 10) * 15, 15)

			' ComboBox13 to ComboBox22 use the same slot offsets in BigConfig_20000, so row i's
			' two notes sit at the same position in two different blocks.
			string2Config(GetStr(ComboBox13.Text), BigConfig_20000, (40 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(ComboBox14.Text), BigConfig_20000, (41 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(ComboBox15.Text), BigConfig_20000, (42 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(ComboBox16.Text), BigConfig_20000, (43 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(ComboBox17.Text), BigConfig_20000, (44 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(ComboBox18.Text), BigConfig_20000, (45 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(ComboBox19.Text), BigConfig_20000, (46 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(ComboBox20.Text), BigConfig_20000, (47 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(ComboBox21.Text), BigConfig_20000, (48 + DIN16Num * 10) * 15, 15)
			string2Config(GetStr(ComboBox22.Text), BigConfig_20000, (49 + DIN16Num * 10) * 15, 15)
		Catch ex As Exception
			' Only a generic message carrying the form caption is shown; the exception's own text
			' is not displayed.
			MsgBox(Me.Text & " - " & "WriteValue() Error!", MsgBoxStyle.Information, "提示")
		Finally
		End Try
	End Sub
	''' <summary>
	''' Returns an empty string when the text equals entry 56 of the simplified Chinese, traditional
	''' Chinese or English text table. This keeps that placeholder from being stored as a note. Any
	''' other text, including spaces, passes through unchanged. All three tables are checked, so the
	''' match does not depend on the current language.
	''' </summary>
	Private Function GetStr(ByVal tempStr As String) As String
		If tempStr = info_Text_C(56) Or tempStr = info_Text_TW(56) Or tempStr = info_Text_E(56) Then
			Return ""
		Else
			Return tempStr
		End If
	End Function
#End Region

	''' <summary>
	''' Sets row captions for simplified Chinese, traditional Chinese or English; any other Language
	''' value falls to the English branch. Label11 to Label30 get the same 中文 and English headings
	''' in every branch. GroupBox1 is the only caption set outside the ten rows.
	''' </summary>
	Public Sub Linguister() '多国语言

		If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then '中文
			' The technician boxes (CheckBox1, 4, 6 … 20) feed BigConfig_5000 in WriteValue, and
			' the operator boxes (CheckBox2, 3, 5 … 19) feed BigConfig_5500. These captions must
			' stay paired with that mapping.
			CheckBox1.Text = "技术员"
			CheckBox4.Text = "技术员"
			CheckBox6.Text = "技术员"
			CheckBox8.Text = "技术员"
			CheckBox10.Text = "技术员"
			CheckBox12.Text = "技术员"
			CheckBox14.Text = "技术员"
			CheckBox16.Text = "技术员"
			CheckBox18.Text = "技术员"
			CheckBox20.Text = "技术员"

			CheckBox2.Text = "操作员"
			CheckBox3.Text = "操作员"
			CheckBox5.Text = "操作员"
			CheckBox7.Text = "操作员"
			CheckBox9.Text = "操作员"
			CheckBox11.Text = "操作员"
			CheckBox13.Text = "操作员"
			CheckBox15.Text = "操作员"
			CheckBox17.Text = "操作员"
			CheckBox19.Text = "操作员"

			GroupBox1.Text = "开关量输出口设置"
			RadioButton1.Text = "报警"
			RadioButton2.Text = "功能"
			Label11.Text = "中文"
			Label12.Text = "English"
			RadioButton4.Text = "报警"
			RadioButton3.Text = "功能"
			Label13.Text = "中文"
			Label14.Text = "English"
			RadioButton6.Text = "报警"
			RadioButton5.Text = "功能"
			Label15.Text = "中文"
			Label16.Text = "English"
			RadioButton8.Text = "报警"
			RadioButton7.Text = "功能"
			Label17.Text = "中文"
			Label18.Text = "English"
			RadioButton10.Text = "报警"
			RadioButton9.Text = "功能"
			Label19.Text = "中文"
			Label20.Text = "English"
			RadioButton12.Text = "报警"
			RadioButton11.Text = "功能"
			Label21.Text = "中文"
			Label22.Text = "English"


			RadioButton14.Text = "报警"
			RadioButton13.Text = "功能"
			Label23.Text = "中文"
			Label24.Text = "English"
			RadioButton16.Text = "报警"
			RadioButton15.Text = "功能"
			Label25.Text = "中文"
			Label26.Text = "English"
			RadioButton18.Text = "报警"
			RadioButton17.Text = "功能"
			Label27.Text = "中文"
			Label28.Text = "English"
			RadioButton20.Text = "报警"
			RadioButton19.Text = "功能"
			Label29.Text = "中文"
			Label30.Text = "English"

		ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
			CheckBox1.Text = "技術員"
			CheckBox4.Text = "技術員"
			CheckBox6.Text = "技術員"
			CheckBox8.Text = "技術員"
			CheckBox10.Text = "技術員"
			CheckBox12.Text = "技術員"
			CheckBox14.Text = "技術員"
			CheckBox16.Text = "技術員"
			CheckBox18.Text = "技術員"
			CheckBox20.Text = "技術員"

			CheckBox2.Text = "操作員"
			CheckBox3.Text = "操作員"
			CheckBox5.Text = "操作員"
			CheckBox7.Text = "操作員"
			CheckBox9.Text = "操作員"
			CheckBox11.Text = "操作員"
			CheckBox13.Text = "操作員"
			CheckBox15.Text = "操作員"
			CheckBox17.Text = "操作員"
			CheckBox19.Text = "操作員"

			GroupBox1.Text = "開關量輸出口設置"
			RadioButton1.Text = "報警"
			RadioButton2.Text = "功能"
			Label11.Text = "中文"
			Label12.Text = "English"
			RadioButton4.Text = "報警"
			RadioButton3.Text = "功能"
			Label13.Text = "中文"
			Label14.Text = "English"
			RadioButton6.Text = "報警"
			RadioButton5.Text = "功能"
			Label15.Text = "中文"
			Label16.Text = "English"
			RadioButton8.Text = "報警"
			RadioButton7.Text = "功能"
			Label17.Text = "中文"
			Label18.Text = "English"
			RadioButton10.Text = "報警"
			RadioButton9.Text = "功能"
			Label19.Text = "中文"
			Label20.Text = "English"
			RadioButton12.Text = "報警"
			RadioButton11.Text = "功能"
			Label21.Text = "中文"
			Label22.Text = "English"


			RadioButton14.Text = "報警"
			RadioButton13.Text = "功能"
			Label23.Text = "中文"
			Label24.Text = "English"
			RadioButton16.Text = "報警"
			RadioButton15.Text = "功能"
			Label25.Text = "中文"
			Label26.Text = "English"
			RadioButton18.Text = "報警"
			RadioButton17.Text = "功能"
			Label27.Text = "中文"
			Label28.Text = "English"
			RadioButton20.Text = "報警"
			RadioButton19.Text = "功能"
			Label29.Text = "中文"
			Label30.Text = "English"
		Else '英文

			GroupBox1.Text = "Digital Output"
			CheckBox1.Text = "Technician"
			CheckBox4.Text = "Technician"
			CheckBox6.Text = "Technician"
			CheckBox8.Text = "Technician"
			CheckBox10.Text = "Technician"
			CheckBox12.Text = "Technician"
			CheckBox14.Text = "Technician"
			CheckBox16.Text = "Technician"
			CheckBox18.Text = "Technician"
			CheckBox20.Text = "Technician"


			CheckBox2.Text = "Operator"
			CheckBox3.Text = "Operator"
			CheckBox5.Text = "Operator"
			CheckBox7.Text = "Operator"
			CheckBox9.Text = "Operator"
			CheckBox11.Text = "Operator"
			CheckBox13.Text = "Operator"
			CheckBox15.Text = "Operator"
			CheckBox17.Text = "Operator"
			CheckBox19.Text = "Operator"


			RadioButton1.Text = "Alarm"
			RadioButton2.Text = "Function"
			Label11.Text = "中文"
			Label12.Text = "English"
			RadioButton4.Text = "Alarm"
			RadioButton3.Text = "Function"
			Label13.Text = "中文"
			Label14.Text = "English"
			RadioButton6.Text = "Alarm"
			RadioButton5.Text = "Function"
			Label15.Text = "中文"
			Label16.Text = "English"
			RadioButton8.Text = "Alarm"
			RadioButton7.Text = "Function"
			Label17.Text = "中文"
			Label18.Text = "English"
			RadioButton10.Text = "Alarm"
			RadioButton9.Text = "Function"
			Label19.Text = "中文"
			Label20.Text = "English"
			RadioButton12.Text = "Alarm"
			RadioButton11.Text = "Function"
			Label21.Text = "中文"
			Label22.Text = "English"

			RadioButton14.Text = "Alarm"
			RadioButton13.Text = "Function"
			Label23.Text = "中文"
			Label24.Text = "English"
			RadioButton16.Text = "Alarm"
			RadioButton15.Text = "Function"
			Label25.Text = "中文"
			Label26.Text = "English"
			RadioButton18.Text = "Alarm"
			RadioButton17.Text = "Function"
			Label27.Text = "中文"
			Label28.Text = "English"
			RadioButton20.Text = "Alarm"
			RadioButton19.Text = "Function"
			Label29.Text = "中文"
			Label30.Text = "English"
		End If
	End Sub

	''' <summary>
	''' When a cboStr note box still shows the placeholder, clicking it empties the box for typing
	''' and switches the text to black. Any other text is left untouched.
	''' </summary>
	Private Sub cboStr_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboStr_1.MouseClick, cboStr_2.MouseClick, cboStr_3.MouseClick, cboStr_4.MouseClick, cboStr_5.MouseClick, cboStr_6.MouseClick, cboStr_7.MouseClick, cboStr_8.MouseClick, cboStr_9.MouseClick, cboStr_10.MouseClick
		Dim conControls As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
		If conControls.Text = Info1(info_Text.输出口备注显示字符串) Then
			conControls.Text = ""
			conControls.ForeColor = System.Drawing.Color.Black
		End If
	End Sub

	''' <summary>
	''' Works like the cboStr click handler, for ComboBox13 to ComboBox22. The placeholder compared
	''' is English entry 56, the same text their LostFocus handler puts in.
	''' </summary>
	Private Sub ComboBox13_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox19.MouseClick, ComboBox18.MouseClick, ComboBox17.MouseClick, ComboBox16.MouseClick, ComboBox15.MouseClick, ComboBox14.MouseClick, ComboBox13.MouseClick, ComboBox22.MouseClick, ComboBox21.MouseClick, ComboBox20.MouseClick
		Dim conControls As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
		If conControls.Text = info_Text_E(56) Then
			conControls.Text = ""
			conControls.ForeColor = System.Drawing.Color.Black
		End If
	End Sub

	Private Sub cboStr_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStr_1.TextChanged, cboStr_2.TextChanged, cboStr_3.TextChanged, cboStr_4.TextChanged, cboStr_5.TextChanged, cboStr_6.TextChanged, cboStr_7.TextChanged, cboStr_8.TextChanged, cboStr_9.TextChanged, cboStr_10.TextChanged
		Dim conControls As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
		' Skips the check while the placeholder is shown, so only user text is measured;
		' ChkTxtMaxByte_UTF8 is given a limit of 30.
		If Not conControls.Text = Info1(info_Text.输出口备注显示字符串) Then ChkTxtMaxByte_UTF8(sender, 30) '输出备注
	End Sub
	Private Sub ComboBox13_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox19.TextChanged, ComboBox18.TextChanged, ComboBox17.TextChanged, ComboBox16.TextChanged, ComboBox15.TextChanged, ComboBox14.TextChanged, ComboBox13.TextChanged, ComboBox22.TextChanged, ComboBox21.TextChanged, ComboBox20.TextChanged
		Dim conControls As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
		' Same rule for ComboBox13 to ComboBox22, compared against the English placeholder.
		If Not conControls.Text = info_Text_E(56) Then ChkTxtMaxByte_UTF8(sender, 30) '输出备注
	End Sub

	Private Sub cboStr_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStr_1.LostFocus, cboStr_2.LostFocus, cboStr_3.LostFocus, cboStr_4.LostFocus, cboStr_5.LostFocus, cboStr_6.LostFocus, cboStr_7.LostFocus, cboStr_8.LostFocus, cboStr_9.LostFocus, cboStr_10.LostFocus
		Dim conControls As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
		' Trim means a box holding only spaces counts as empty and gets the placeholder back in
		' gray (RGB 124, 124, 124). Any other text is shown in black.
		If Len(Trim(conControls.Text)) = 0 Then
			conControls.Text = Info(info_Text.输出口备注显示字符串)
			conControls.ForeColor = System.Drawing.Color.FromArgb(124, 124, 124)
		Else
			conControls.ForeColor = System.Drawing.Color.Black
		End If
	End Sub

	Private Sub ComboBox13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox19.LostFocus, ComboBox18.LostFocus, ComboBox17.LostFocus, ComboBox16.LostFocus, ComboBox15.LostFocus, ComboBox14.LostFocus, ComboBox13.LostFocus, ComboBox22.LostFocus, ComboBox21.LostFocus, ComboBox20.LostFocus
		Dim conControls As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
		If Len(Trim(conControls.Text)) = 0 Then
			' The placeholder here is always English entry 56, which GetStr recognises and writes
			' as an empty string.
			conControls.Text = info_Text_E(56)
			conControls.ForeColor = System.Drawing.Color.FromArgb(124, 124, 124)
		Else
			conControls.ForeColor = System.Drawing.Color.Black
		End If
	End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles RadioButton1.CheckedChanged
        ' The handler does not test Checked, so it runs when RadioButton1 is unchecked as well as
        ' checked. While ByHand is False it returns at once and leaves ComboBox2's items as they
        ' are.
        If Not ByHand Then Exit Sub
        Me.ComboBox2.Items.Clear()
        ' The list is rebuilt from scratch, so the previous selection is lost and must be restored
        ' from Selects below.
        AddComboItem(Me.ComboBox2, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
        ' Selects(0) holds row 0's stored choice, and values of 500 and up are reduced by 500. For
        ' example, 503 selects item 3 and 7 selects item 7. An index past the end of the refilled
        ' list makes the ComboBox raise ArgumentOutOfRangeException.
        If Selects(0) >= 500 Then
            Me.ComboBox2.SelectedIndex = Selects(0) - 500
        Else
            Me.ComboBox2.SelectedIndex = Selects(0)
        End If
    End Sub

    ''' <summary>
    ''' Function counterpart of RadioButton1: same row and the same Selects(0) rule, but filled from
    ''' the Output lists. One stored index therefore picks an item from whichever list is showing.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles RadioButton2.CheckedChanged
        If Not ByHand Then Exit Sub
        Me.ComboBox2.Items.Clear()
        AddComboItem(Me.ComboBox2, Output_C, Output_TW, Output_E)
        If Selects(0) >= 500 Then
            Me.ComboBox2.SelectedIndex = Selects(0) - 500
        Else
            Me.ComboBox2.SelectedIndex = Selects(0)
        End If
    End Sub


    ''' <summary>
    ''' Row 1 version of the alarm refill, for ComboBox4, reading Selects(1) instead of Selects(0).
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles RadioButton4.CheckedChanged
        If Not ByHand Then Exit Sub
        Me.ComboBox4.Items.Clear()
        AddComboItem(Me.ComboBox4, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
        If Selects(1) >= 500 Then
            Me.ComboBox4.SelectedIndex = Selects(1) - 500
        Else
            Me.ComboBox4.SelectedIndex = Selects(1)
        End If
    End Sub

End Class
