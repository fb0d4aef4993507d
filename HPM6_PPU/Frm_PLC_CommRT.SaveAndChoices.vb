' Packs the form's 20 rows of two-part settings and 40 further IDs into the shared PLC_CommRT_Data
' byte buffer when Button1 is clicked, then closes. Each row pairs a type combo (type1 or type2)
' with a value combo (data1 or data2). Changing a type combo rebuilds its value combo as a pick
' list or a free-text box. Changing a value combo records that value in LastSelect1 or
' LastSelect2, so switching types back and forth brings earlier values back. The change handlers
' do nothing until IsLoad is True, and the KeyPress filters limit typed characters to charSet plus
' backspace.
Partial Public Class Frm_PLC_CommRT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the 20 rows takes 14 bytes, so the rows fill bytes 0 to 279. The ID sits at 0-3, the
    ''' type1 code at 4 and its value at 5-8, the type2 code at 9 and its value at 10-13. For
    ''' example, row 3 starts at byte 42 and its type2 code lands at byte 51.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        For i As Byte = 0 To 19
            ' The ID is split low byte first, so 0x12345678 becomes 78, 56, 34, 12 hex, and only
            ' its low 32 bits are kept.
            PLC_CommRT_Data(i * 14 + 0) = Convert.ToInt64(IDs(i).Value) And &HFF
            PLC_CommRT_Data(i * 14 + 1) = (Convert.ToInt64(IDs(i).Value) >> 8) And &HFF
            PLC_CommRT_Data(i * 14 + 2) = (Convert.ToInt64(IDs(i).Value) >> 16) And &HFF
            PLC_CommRT_Data(i * 14 + 3) = (Convert.ToInt64(IDs(i).Value) >> 24) And &HFF

            PLC_CommRT_Data(i * 14 + 4) = type1(i).SelectedIndex
            ' The type code decides how many value bytes carry data. Type 0 uses one byte for a
            ' list index, type 1 uses four for a 32-bit constant, and types 2 to 4 use two for an
            ' index or address. Each case zeroes the bytes it does not use.
            Select Case type1(i).SelectedIndex
                Case 0
                    PLC_CommRT_Data(i * 14 + 5) = data1(i).SelectedIndex
                    PLC_CommRT_Data(i * 14 + 6) = 0
                    PLC_CommRT_Data(i * 14 + 7) = 0
                    PLC_CommRT_Data(i * 14 + 8) = 0
                Case 1
                    ' Val parses the typed text as a number, so 70000 (0x11170) is written as 70,
                    ' 11, 01, 00 hex.
                    PLC_CommRT_Data(i * 14 + 5) = Val(data1(i).Text) And &HFF
                    PLC_CommRT_Data(i * 14 + 6) = (Val(data1(i).Text) >> 8) And &HFF
                    PLC_CommRT_Data(i * 14 + 7) = (Val(data1(i).Text) >> 16) And &HFF
                    PLC_CommRT_Data(i * 14 + 8) = (Val(data1(i).Text) >> 24) And &HFF
                Case 2
                    PLC_CommRT_Data(i * 14 + 5) = data1(i).SelectedIndex And &HFF
                    PLC_CommRT_Data(i * 14 + 6) = (data1(i).SelectedIndex >> 8) And &HFF
                    PLC_CommRT_Data(i * 14 + 7) = 0
                    PLC_CommRT_Data(i * 14 + 8) = 0
                Case 3
                    ' The parameter address is clamped to 65535 in ComboBox1_SelectedIndexChanged,
                    ' so two bytes are enough to hold it.
                    PLC_CommRT_Data(i * 14 + 5) = Val(data1(i).Text) And &HFF
                    PLC_CommRT_Data(i * 14 + 6) = (Val(data1(i).Text) >> 8) And &HFF
                    PLC_CommRT_Data(i * 14 + 7) = 0
                    PLC_CommRT_Data(i * 14 + 8) = 0
                Case 4
                    PLC_CommRT_Data(i * 14 + 5) = data1(i).SelectedIndex And &HFF
                    PLC_CommRT_Data(i * 14 + 6) = (data1(i).SelectedIndex >> 8) And &HFF
                    PLC_CommRT_Data(i * 14 + 7) = 0
                    PLC_CommRT_Data(i * 14 + 8) = 0
            End Select
            PLC_CommRT_Data(i * 14 + 9) = type2(i).SelectedIndex
            ' The second half of the row uses the same encoding at offsets 9 to 13, fed from type2
            ' and data2.
            Select Case type2(i).SelectedIndex
                Case 0
                    PLC_CommRT_Data(i * 14 + 10) = data2(i).SelectedIndex
                    PLC_CommRT_Data(i * 14 + 11) = 0
                    PLC_CommRT_Data(i * 14 + 12) = 0
                    PLC_CommRT_Data(i * 14 + 13) = 0
                Case 1
                    PLC_CommRT_Data(i * 14 + 10) = Val(data2(i).Text) And &HFF
                    PLC_CommRT_Data(i * 14 + 11) = (Val(data2(i).Text) >> 8) And &HFF
                    PLC_CommRT_Data(i * 14 + 12) = (Val(data2(i).Text) >> 16) And &HFF
                    PLC_CommRT_Data(i * 14 + 13) = (Val(data2(i).Text) >> 24) And &HFF
                Case 2
                    PLC_CommRT_Data(i * 14 + 10) = data2(i).SelectedIndex And &HFF
                    PLC_CommRT_Data(i * 14 + 11) = (data2(i).SelectedIndex >> 8) And &HFF
                    PLC_CommRT_Data(i * 14 + 12) = 0
                    PLC_CommRT_Data(i * 14 + 13) = 0
                Case 3
                    PLC_CommRT_Data(i * 14 + 10) = Val(data2(i).Text) And &HFF
                    PLC_CommRT_Data(i * 14 + 11) = (Val(data2(i).Text) >> 8) And &HFF
                    PLC_CommRT_Data(i * 14 + 12) = 0
                    PLC_CommRT_Data(i * 14 + 13) = 0
                Case 4
                    PLC_CommRT_Data(i * 14 + 10) = data2(i).SelectedIndex And &HFF
                    PLC_CommRT_Data(i * 14 + 11) = (data2(i).SelectedIndex >> 8) And &HFF
                    PLC_CommRT_Data(i * 14 + 12) = 0
                    PLC_CommRT_Data(i * 14 + 13) = 0
            End Select
        Next
        ' The 40 extra IDs follow the rows at 4 bytes each, low byte first, filling bytes 280 to
        ' 439. For example, RID 5 lands at bytes 300-303.
        For i As Byte = 0 To 39
            PLC_CommRT_Data(i * 4 + 280) = Convert.ToInt64(RIDs(i).Value) And &HFF
            PLC_CommRT_Data(i * 4 + 280 + 1) = (Convert.ToInt64(RIDs(i).Value) >> 8) And &HFF
            PLC_CommRT_Data(i * 4 + 280 + 2) = (Convert.ToInt64(RIDs(i).Value) >> 16) And &HFF
            PLC_CommRT_Data(i * 4 + 280 + 3) = (Convert.ToInt64(RIDs(i).Value) >> 24) And &HFF
        Next
        ' The buffer is written only through this button. Button2 closes without touching it, so
        ' the previous contents stay. Write configuration writes the PLC with the rows.
        OpenNewPlcFlag = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Closes without setting OpenNewPlcFlag.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Sets the window title from NorleNix.Common.Language: each of the two Chinese options gets
    ''' its own title, and any other language falls back to English.
    ''' </summary>
    Private Sub Linguister()
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            Me.Text = "通信量设置"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            Me.Text = "通信量設置"
        Else
            Me.Text = "Communication"
        End If
    End Sub
    ''' <summary>
    ''' Per-row memory of the last value chosen for each type code, so a value combo rebuilt after a
    ''' type change can restore it. The field widths match what Button1_Click encodes: a UInt32
    ''' constant and a UInt16 address. LastSelect2 reuses the VarX fields for the second column.
    ''' </summary>
    Private Structure _LastSelect
        Dim VarXConstValue As UInt32
        Dim VarXIndex As Byte
        Dim VarXMeasureIndex As UInt16
        Dim VarXParameterAddress As UInt16
        Dim VarXCommRTIndex As UInt16
        Dim VarYConstValue As UInt32
        Dim VarYIndex As Byte
        Dim VarYMeasureIndex As UInt16
    End Structure

    ''' <summary>
    ''' Runs when a type1 combo changes. Array.IndexOf finds the row, and that row's data1 box is
    ''' then cleared and refilled for the new type.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Changes are ignored while IsLoad is False, so setting up the controls does not rebuild
        ' lists or overwrite LastSelect1.
        If IsLoad = False Then
            Exit Sub
        End If
        Dim cmb As ComboBox = sender
        Dim i As Integer = Array.IndexOf(Of ComboBox)(type1, cmb)
        Select Case cmb.SelectedIndex
            Case 0
                ' Items are cleared before every rebuild so the previous type's list never mixes
                ' into the new one. List types use DropDownList to force a pick from the list, and
                ' typed types use Simple for free text.
                data1(i).Items.Clear()
                data1(i).DropDownStyle = ComboBoxStyle.DropDownList
                data1(i).Items.AddRange(Str_XVar)
                data1(i).SelectedIndex = LastSelect1(i).VarXIndex
            Case 1
                data1(i).Items.Clear()
                data1(i).DropDownStyle = ComboBoxStyle.Simple
                ' Free-text types show the remembered number as text, so a stored 70000 reappears
                ' as "70000".
                data1(i).Text = LastSelect1(i).VarXConstValue
            Case 2
                data1(i).Items.Clear()
                data1(i).DropDownStyle = ComboBoxStyle.DropDownList
                ' AddComboItem is given three item lists for the measured values; case 4 passes
                ' Str_CommRT for all three.
                AddComboItem(data1(i), Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
                data1(i).SelectedIndex = LastSelect1(i).VarXMeasureIndex
            Case 3
                data1(i).Items.Clear()
                data1(i).DropDownStyle = ComboBoxStyle.Simple
                data1(i).Text = LastSelect1(i).VarXParameterAddress
            Case 4
                data1(i).Items.Clear()
                data1(i).DropDownStyle = ComboBoxStyle.DropDownList
                AddComboItem(data1(i), Str_CommRT, Str_CommRT, Str_CommRT)
                data1(i).SelectedIndex = LastSelect1(i).VarXCommRTIndex
        End Select
    End Sub
    ''' <summary>
    ''' Runs when a data1 combo changes. It finds the row and saves the value into the LastSelect1
    ''' field for that row's current type1 code, leaving the memories of the other types untouched.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        If IsLoad = False Then
            Exit Sub
        End If
        Dim cmb As ComboBox = sender
        Dim i As Integer = Array.IndexOf(Of ComboBox)(data1, cmb)
        Select Case type1(i).SelectedIndex
            Case 0
                LastSelect1(i).VarXIndex = cmb.SelectedIndex
            Case 1
                ' Empty text is replaced with 0, and anything above 4294967295 is clamped to that
                ' value in the box as well. Typing 5000000000 therefore leaves 4294967295 both
                ' shown and stored. Val reads only the leading number, so "12ab" stores 12.
                If cmb.Text = "" Then
                    cmb.Text = 0
                End If
                If Val(cmb.Text) > System.UInt32.MaxValue Then
                    cmb.Text = System.UInt32.MaxValue
                End If
                LastSelect1(i).VarXConstValue = Val(cmb.Text)
            Case 2
                LastSelect1(i).VarXMeasureIndex = cmb.SelectedIndex
            Case 3
                ' Parameter addresses get the same handling but are capped at 65535, the UInt16
                ' limit that Button1_Click writes as two bytes.
                If cmb.Text = "" Then
                    cmb.Text = 0
                End If
                If Val(cmb.Text) > System.UInt16.MaxValue Then
                    cmb.Text = System.UInt16.MaxValue
                End If
                LastSelect1(i).VarXParameterAddress = Val(cmb.Text)
            Case 4
                LastSelect1(i).VarXCommRTIndex = cmb.SelectedIndex
        End Select
    End Sub
    ''' <summary>
    ''' Blocks any key not found in charSet, except backspace, by marking it handled so the box
    ''' never receives it.
    ''' </summary>
    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Me.charSet.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Second-column twin of ComboBox2_SelectedIndexChanged: it rebuilds data2 from type2 and
    ''' restores values from LastSelect2.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        If IsLoad = False Then
            Exit Sub
        End If
        Dim cmb As ComboBox = sender
        Dim i As Integer = Array.IndexOf(Of ComboBox)(type2, cmb)
        Select Case cmb.SelectedIndex
            Case 0
                data2(i).Items.Clear()
                data2(i).DropDownStyle = ComboBoxStyle.DropDownList
                data2(i).Items.AddRange(Str_XVar)
                data2(i).SelectedIndex = LastSelect2(i).VarXIndex
            Case 1
                data2(i).Items.Clear()
                data2(i).DropDownStyle = ComboBoxStyle.Simple
                data2(i).Text = LastSelect2(i).VarXConstValue
            Case 2
                data2(i).Items.Clear()
                data2(i).DropDownStyle = ComboBoxStyle.DropDownList
                AddComboItem(data2(i), Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
                data2(i).SelectedIndex = LastSelect2(i).VarXMeasureIndex
            Case 3
                data2(i).Items.Clear()
                data2(i).DropDownStyle = ComboBoxStyle.Simple
                data2(i).Text = LastSelect2(i).VarXParameterAddress
            Case 4
                data2(i).Items.Clear()
                data2(i).DropDownStyle = ComboBoxStyle.DropDownList
                AddComboItem(data2(i), Str_CommRT, Str_CommRT, Str_CommRT)
                data2(i).SelectedIndex = LastSelect2(i).VarXCommRTIndex
        End Select
    End Sub
    ''' <summary>
    ''' Second-column twin of ComboBox1_SelectedIndexChanged: it saves into LastSelect2, using the
    ''' same 0 default and the same UInt32 and UInt16 clamps.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        If IsLoad = False Then
            Exit Sub
        End If
        Dim cmb As ComboBox = sender
        Dim i As Integer = Array.IndexOf(Of ComboBox)(data2, cmb)
        Select Case type2(i).SelectedIndex
            Case 0
                LastSelect2(i).VarXIndex = cmb.SelectedIndex
            Case 1
                If cmb.Text = "" Then
                    cmb.Text = 0
                End If
                If Val(cmb.Text) > System.UInt32.MaxValue Then
                    cmb.Text = System.UInt32.MaxValue
                End If
                LastSelect2(i).VarXConstValue = Val(cmb.Text)
            Case 2
                LastSelect2(i).VarXMeasureIndex = cmb.SelectedIndex
            Case 3
                If cmb.Text = "" Then
                    cmb.Text = 0
                End If
                If Val(cmb.Text) > System.UInt16.MaxValue Then
                    cmb.Text = System.UInt16.MaxValue
                End If
                LastSelect2(i).VarXParameterAddress = Val(cmb.Text)
            Case 4
                LastSelect2(i).VarXCommRTIndex = cmb.SelectedIndex
        End Select
    End Sub
    ''' <summary>
    ''' Applies the same character filter as ComboBox1_KeyPress.
    ''' </summary>
    Private Sub ComboBox4_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Me.charSet.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub
End Class
