' Refreshes a Windows Forms status screen from a shared register array, RealTimeData, and several
' BigConfig tables, turning raw 16-bit words into formatted text on labels. Everything happens in
' one method, DisValue, which writes the labels in a fixed order. It also calls electDis and
' SG_Select partway through. Scaling comes from dividing by 10, 100 or 1000. Values that span two
' words are combined as the high word times 65536 plus the low word. Two config switches choose
' how the last two monitor readings are labelled and which unit they carry.
Imports NorleNix
Imports NorleNix.SharedFun

Partial Public Class Frm_DisPlayElect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rewrites every label on each call from the current register contents, and returns nothing.
    ''' Because it sets control text, it has to run on the thread that owns the form. An exception
    ''' anywhere jumps to the empty Catch, so the labels after the failing line keep their previous
    ''' text until the next call.
    ''' </summary>
    Public Sub DisValue()
        Dim strPF1 As String
        Dim strPF2 As String
        Dim strPF3 As String
        Dim strPFT As String
        ' Holds the mode number read from BigConfig_1650, first from entry 0 and later from entry
        ' 43. Each read is then used to pick the unit text for one monitor value.
        Dim unit1 As UShort
        Try
            ' The register holds tenths of a volt, so a raw 245 shows as "24.5V".
            Label3.Text = Format(RealTimeData(99) / 10, "#0.0") & "V" '蓄电池电压

            ' The percentage is in tenths, and ModValue is the 100% base. For example, raw 500
            ' with ModValue 200 shows "50.0%(100.0kW)", because 500 × 200 / 1000 = 100.0.
            Label9.Text = Format(Cint16(RealTimeData(52)) / 10, "0.0") & "%(" & Format(Cint16(RealTimeData(52)) * BigConfig_1350.ConfigList(2).ModValue / 1000, "0.0") & "kW)"

            ' Uses the same tenths-of-percent times base / 1000 formula as the line above.
            ' Registers 53 and 54 use the base in ConfigList(2) and ConfigList(3), with units kW
            ' and kvar.
            Label11.Text = Format(Cint16(RealTimeData(53)) / 10, "0.0") & "%(" & Format(Cint32(CType(BigConfig_1350.ConfigList(2).ModValue, UInt32)) * Cint16(RealTimeData(53)) / 1000, "0.0") & "kW)"
            Label12.Text = Format(Cint16(RealTimeData(54)) / 10, "0.0") & "%(" & Format(Cint32(CType(BigConfig_1350.ConfigList(3).ModValue, UInt32)) * Cint16(RealTimeData(54)) / 1000, "0.0") & "kvar)"
            Label70.Text = Format(Cint16(RealTimeData(55)) / 10, "0.0") & "%(" & Format(Cint32(CType(BigConfig_1350.ConfigList(3).ModValue, UInt32)) * Cint16(RealTimeData(55)) / 1000, "0.0") & "kvar)"

            Label5.Text = Format(Cint16(RealTimeData(56)) / 10, "#0.0") & "%"

            Label91.Text = Format(Cint16(RealTimeData(57)) / 10, "#0.0") & "%"
            ' Shows a percentage from register 94 together with a current from register 96 in
            ' tenths of an amp.
            Label92.Text = Format(Cint16(RealTimeData(94)) / 10, "#0.0") & "%" & "(" & Format(RealTimeData(96) / 10, "#0.0") & "A)"

            ' The word pair is passed with the odd index first, which is the same high-then-low
            ' order used elsewhere. The result is read as tenths of a kW.
            Label16.Text = Format(Cint32(CU16toUint32(RealTimeData(155), RealTimeData(154))) / 10, "#0.0") & "kW"
            Label18.Text = Format(Cint32(CU16toUint32(RealTimeData(153), RealTimeData(152))) / 10, "#0.0") & "kW"

            ' This register is shown without scaling, as whole kW.
            Label20.Text = Format(Cint16(RealTimeData(150)), "#0") & "kW"

            Label22.Text = Format(Cint16(RealTimeData(148)) / 10, "#0.0") & "kW"

            Label54.Text = Format(Cint16(RealTimeData(160)) / 10, "#0.0") & "%"
            Label51.Text = Format(Cint16(RealTimeData(161)) / 10, "#0.0") & "%"

            Label48.Text = Format(Cint16(RealTimeData(162)) / 10, "#0.0") & "%" & "(" & Format(Cint32(CType(RealTimeData(164), UInt32)) * Cint16(RealTimeData(162)) / 1000, "0.0") & "kW)"
            Label42.Text = Format(Cint16(RealTimeData(163)) / 10, "#0.0") & "%" & "(" & Format(Cint32(CType(RealTimeData(165), UInt32)) * Cint16(RealTimeData(163)) / 1000, "0.0") & "kvar)"
            Label85.Text = Format(Cint16(RealTimeData(166)) / 10, "#0.0") & "%" & "(" & Format(Cint32(CType(RealTimeData(168), UInt32)) * Cint16(RealTimeData(166)) / 1000, "0.0") & "kW)"
            Label73.Text = Format(Cint16(RealTimeData(167)) / 10, "#0.0") & "%" & "(" & Format(Cint32(CType(RealTimeData(169), UInt32)) * Cint16(RealTimeData(167)) / 1000, "0.0") & "kvar)"


            electDis()

            ' The first set of voltages reads two-word values from 28 to 39, passing the higher
            ' index first. Line-to-line voltages come from 28 to 33 and line-to-neutral voltages
            ' from 34 to 39.
            Lbl_LL1.Text = Format(CU16toInt32(RealTimeData(29), RealTimeData(28), True) / 10, "0.0") & "V"
            Lbl_LL2.Text = Format(CU16toInt32(RealTimeData(31), RealTimeData(30), True) / 10, "0.0") & "V"
            Lbl_LL3.Text = Format(CU16toInt32(RealTimeData(33), RealTimeData(32), True) / 10, "0.0") & "V"
            Lbl_LN1.Text = Format(CU16toInt32(RealTimeData(35), RealTimeData(34), True) / 10, "0.0") & "V"
            Lbl_LN2.Text = Format(CU16toInt32(RealTimeData(37), RealTimeData(36), True) / 10, "0.0") & "V"
            Lbl_LN3.Text = Format(CU16toInt32(RealTimeData(39), RealTimeData(38), True) / 10, "0.0") & "V"

            ' A raw word of &H7FFE is shown as "####" instead of a number. The check is made
            ' before any scaling, so the marker is never formatted as 3276.6.
            If RealTimeData(40) = &H7FFE Then
                Lbl_PH1.Text = "####"
            Else
                Lbl_PH1.Text = Format(Cint32(CType(RealTimeData(40), UInt32)) / 10, "0.0")
            End If
            If RealTimeData(41) = &H7FFE Then
                Lbl_PH2.Text = "####"
            Else
                Lbl_PH2.Text = Format(Cint32(CType(RealTimeData(41), UInt32)) / 10, "0.0")
            End If
            If RealTimeData(42) = &H7FFE Then
                Lbl_PH3.Text = "####"
            Else
                Lbl_PH3.Text = Format(Cint32(CType(RealTimeData(42), UInt32)) / 10, "0.0")
            End If

            ' No Format call is used here. The Double quotient is converted straight to text, so
            ' the number of decimals follows the value, not a fixed pattern.
            Lbl_I1.Text = RealTimeData(58) / 10
            Lbl_I2.Text = RealTimeData(59) / 10
            Lbl_I3.Text = RealTimeData(60) / 10
            ' Frequency is stored in hundredths, so a raw 5000 shows as "50.00".
            Lbl_F1.Text = Format(RealTimeData(43) / 100, "##0.00")

            ' Builds a 32-bit value from the high word at 67 and the low word at 66, then scales
            ' by tenths. For example, high 1 and low 500 give 65536 + 500 = 66036, which shows as
            ' "6603.6".
            Dim pvalue As String = Format(Cint32(CUint32(RealTimeData(67)) * 65536 + RealTimeData(66)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_P1.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_P1.Text = pvalue

            pvalue = Format(Cint32(CUint32(RealTimeData(69)) * 65536 + RealTimeData(68)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_P2.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_P2.Text = pvalue

            pvalue = Format(Cint32(CUint32(RealTimeData(71)) * 65536 + RealTimeData(70)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_P3.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_P3.Text = pvalue

            pvalue = Format(Cint32(CUint32(RealTimeData(73)) * 65536 + RealTimeData(72)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_PT.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_PT.Text = pvalue

            pvalue = Format(Cint32(CUint32(RealTimeData(75)) * 65536 + RealTimeData(74)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_Q1.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_Q1.Text = pvalue
            If (Val(pvalue) >= 0) Then
                strPF1 = "L"
            Else
                strPF1 = "C"
            End If
            pvalue = Format(Cint32(CUint32(RealTimeData(77)) * 65536 + RealTimeData(76)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_Q2.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_Q2.Text = pvalue
            If (Val(pvalue) >= 0) Then
                strPF2 = "L"
            Else
                strPF2 = "C"
            End If
            pvalue = Format(Cint32(CUint32(RealTimeData(79)) * 65536 + RealTimeData(78)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_Q3.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_Q3.Text = pvalue
            If (Val(pvalue) >= 0) Then
                strPF3 = "L"
            Else
                strPF3 = "C"
            End If
            pvalue = Format(Cint32(CUint32(RealTimeData(81)) * 65536 + RealTimeData(80)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_QT.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_QT.Text = pvalue
            If (Val(pvalue) >= 0) Then
                strPFT = "L"
            Else
                strPFT = "C"
            End If
            ' The apparent-power pairs from 82 to 89 are divided without the Cint32 wrapper that
            ' the P and Q pairs use.
            pvalue = Format((CUint32(RealTimeData(83)) * 65536 + RealTimeData(82)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_S1.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_S1.Text = pvalue
            pvalue = Format((CUint32(RealTimeData(85)) * 65536 + RealTimeData(84)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_S2.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_S2.Text = pvalue
            pvalue = Format((CUint32(RealTimeData(87)) * 65536 + RealTimeData(86)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_S3.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_S3.Text = pvalue
            pvalue = Format((CUint32(RealTimeData(89)) * 65536 + RealTimeData(88)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_ST.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_ST.Text = pvalue

            ' The power factor is stored in thousandths, so a raw 950 with suffix "L" shows as
            ' "0.950L".
            Lbl_PF1.Text = Format(Cint16(RealTimeData(90)) / 1000, "0.000") + strPF1
            Lbl_PF2.Text = Format(Cint16(RealTimeData(91)) / 1000, "0.000") + strPF2
            Lbl_PF3.Text = Format(Cint16(RealTimeData(92)) / 1000, "0.000") + strPF3
            Lbl_PFT.Text = Format(Cint16(RealTimeData(93)) / 1000, "0.000") + strPFT


            ' The second set of readings uses the same layout as the first, moved down to
            ' registers 0 to 15. Line-to-line voltages are at 0 to 5, line-to-neutral at 6 to 11,
            ' the 7FFE-checked values at 12 to 14 and frequency at 15.
            Lbl_LL4.Text = Format(CU16toInt32(RealTimeData(1), RealTimeData(0), True) / 10, "0.0") & "V"
            Lbl_LL5.Text = Format(CU16toInt32(RealTimeData(3), RealTimeData(2), True) / 10, "0.0") & "V"
            Lbl_LL6.Text = Format(CU16toInt32(RealTimeData(5), RealTimeData(4), True) / 10, "0.0") & "V"
            Lbl_LN4.Text = Format(CU16toInt32(RealTimeData(7), RealTimeData(6), True) / 10, "0.0") & "V"
            Lbl_LN5.Text = Format(CU16toInt32(RealTimeData(9), RealTimeData(8), True) / 10, "0.0") & "V"
            Lbl_LN6.Text = Format(CU16toInt32(RealTimeData(11), RealTimeData(10), True) / 10, "0.0") & "V"

            If RealTimeData(12) = &H7FFE Then
                Lbl_PH4.Text = "####"
            Else
                Lbl_PH4.Text = Format(Cint32(CType(RealTimeData(12), UInt32)) / 10, "0.0")
            End If
            If RealTimeData(13) = &H7FFE Then
                Lbl_PH5.Text = "####"
            Else
                Lbl_PH5.Text = Format(Cint32(CType(RealTimeData(13), UInt32)) / 10, "0.0")
            End If
            If RealTimeData(14) = &H7FFE Then
                Lbl_PH6.Text = "####"
            Else
                Lbl_PH6.Text = Format(Cint32(CType(RealTimeData(14), UInt32)) / 10, "0.0")
            End If
            Lbl_F2.Text = Format(RealTimeData(15) / 100, "##0.00")

            ' Register pair 122/123 feeds PT2 and pair 120/121 feeds QT2, with the lower index as
            ' the low word in each case.
            pvalue = Format(Cint32(CUint32(RealTimeData(123)) * 65536 + RealTimeData(122)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_PT2.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_PT2.Text = pvalue
            pvalue = Format(Cint32(CUint32(RealTimeData(121)) * 65536 + RealTimeData(120)) / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_QT2.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_QT2.Text = pvalue
            ' ST2 is computed, not read. It is the square root of PT2² + QT2² from the same raw
            ' pairs, scaled afterwards. For example, raw P 3000 and raw Q 4000 give 5000, which
            ' shows as "500.0".
            pvalue = Format(((Cint32(CUint32(RealTimeData(123)) * 65536 + RealTimeData(122))) ^ 2 + (Cint32(CUint32(RealTimeData(121)) * 65536 + RealTimeData(120))) ^ 2) ^ 0.5 / 10, "####0.0")
            If Val(pvalue) >= 1000 Then
                Lbl_ST2.Text = CLng(Val(pvalue))
            Else
            End If
            Lbl_ST2.Text = pvalue

            '直流采集1
            Lbl_Val53.Text = Format(CU16toInt32(RealTimeData(49), RealTimeData(48), True) / 10, "0.0")

            ' Register 50 is in hundredths, shown with two decimals.
            Lbl_Val54.Text = Format(Cint16(RealTimeData(50)) / 100, "###0.00")
            ' This value has two markers: &H7FFE shows "####" and &H7FFF shows "???". Both are
            ' tested before the scaled number is formatted.
            If RealTimeData(51) = &H7FFE Then

                Lbl_Val55.Text = "####"
            ElseIf RealTimeData(51) = &H7FFF Then

                Lbl_Val55.Text = "???"
            Else

                Lbl_Val55.Text = Format(Cint32(CType(RealTimeData(51), UInt32)) / 10, "0.0")
            End If

            ' Three more two-word values, at 112/113, 114/115 and 116/117, each in tenths. The odd
            ' index is the high word.
            Label23.Text = Format(Cint32(CUint32(RealTimeData(113)) * 65536 + RealTimeData(112)) / 10, "####0.0")
            Label24.Text = Format(Cint32(CUint32(RealTimeData(115)) * 65536 + RealTimeData(114)) / 10, "####0.0")
            Label25.Text = Format(Cint32(CUint32(RealTimeData(117)) * 65536 + RealTimeData(116)) / 10, "####0.0")

            SG_Select()

            ' The pairs here start on odd indexes: 172 is the high word over 171, and so on up to
            ' 180/179. Their offset is one register from the layout used above.
            Label59.Text = Format(Cint32(CUint32(RealTimeData(172)) * 65536 + RealTimeData(171)) / 10, "####0.0")
            Label57.Text = Format(Cint32(CUint32(RealTimeData(174)) * 65536 + RealTimeData(173)) / 10, "####0.0")
            Label55.Text = Format(Cint32(CUint32(RealTimeData(176)) * 65536 + RealTimeData(175)) / 10, "####0.0")


            Label68.Text = Format(Cint32(CUint32(RealTimeData(178)) * 65536 + RealTimeData(177)) / 10, "####0.0")
            Label66.Text = Format(Cint32(CUint32(RealTimeData(180)) * 65536 + RealTimeData(179)) / 10, "####0.0")
            ' The scaling varies from register to register in this block. 181 is in hundredths,
            ' 182 and 184 are in tenths, 183 and 185 are whole numbers, and 186 is a tenths
            ' percentage.
            Label82.Text = Format(Cint16(RealTimeData(181)) / 100, "###0.00")
            Label80.Text = Format(RealTimeData(182) / 10, "#0.0")
            Label78.Text = Format(Cint16(RealTimeData(183)), "###0")
            Label76.Text = Format(RealTimeData(184) / 10, "#0.0")
            Label74.Text = Format(RealTimeData(185), "###0")
            Label65.Text = Format(Cint16(RealTimeData(186)) / 10, "#0.0") + "%"

            Label98.Text = Format(RealTimeData(61) / 10, "0.0") + "A"
            ' The two AIN captions come from BigConfig_20000 when the language is Simplified
            ' Chinese and from BigConfig_10000 otherwise. The offsets 975 and 990 and the length
            ' 15 are the same for both tables.
            If Common.Language = Common._Language.简体中文 Then
                Label99.Text = "AIN1(" & stringFromConfig(BigConfig_20000, 975, 15, False) & ")"
                Label97.Text = "AIN2(" & stringFromConfig(BigConfig_20000, 990, 15, False) & ")"

            Else
                Label99.Text = "AIN1(" & stringFromConfig(BigConfig_10000, 975, 15, False) & ")"
                Label97.Text = "AIN2(" & stringFromConfig(BigConfig_10000, 990, 15, False) & ")"

            End If

            ' Mode 0 blanks all three labels. Modes 1 and 2 show register 195 in kW or kvar,
            ' together with a frequency from 210 (hundredths) or a voltage from 211 (tenths).
            ' Modes 3 and 4 blank the second and third labels. A value outside 0 to 4 leaves the
            ' three labels as they were.
            unit1 = BigConfig_1650.ConfigList(0).ModValue
            If unit1 = 0 Then
                Label87.Text = "---"
                Label88.Text = "---"
                Label95.Text = "---"
            ElseIf unit1 = 1 Then
                Label87.Text = GetMonitorValueU(RealTimeData(195), 1, False) + "kW"

                Label88.Text = getString(0) & "(Hz)"
                Label95.Text = Format(RealTimeData(210) / 100, "0.00") + "Hz"

            ElseIf unit1 = 2 Then
                Label87.Text = GetMonitorValueU(RealTimeData(195), 1, False) + "kvar"

                Label88.Text = getString(1) & "(V)"
                Label95.Text = Format(RealTimeData(211) / 10, "0.0") + "V"

            ElseIf unit1 = 3 Then
                Label95.Text = "---"
                Label88.Text = "---"
                ' In mode 3 the unit depends on BigConfig_2400 entry 65: values 2 and 3 label the
                ' reading kVA, and anything else labels it kW.
                If BigConfig_2400.ConfigList(65).ModValue = 2 Or BigConfig_2400.ConfigList(65).ModValue = 3 Then
                    Label87.Text = GetMonitorValueU(RealTimeData(195), -1, False) + "kVA"
                Else
                    Label87.Text = GetMonitorValueU(RealTimeData(195), -1, False) + "kW"
                End If
            ElseIf unit1 = 4 Then
                Label95.Text = "---"
                Label88.Text = "---"
                Label87.Text = GetMonitorValueU(RealTimeData(195), -1, False) + "℃"
            End If

            ' The same mode handling as above, repeated for the second monitor value. It uses
            ' switch entry 43, register 196 and labels 89, 86 and 90, and shares registers 210,
            ' 211 and entry 65 with the first block.
            unit1 = BigConfig_1650.ConfigList(43).ModValue
            If unit1 = 0 Then
                Label89.Text = "---"
                Label86.Text = "---"
                Label90.Text = "---"
            ElseIf unit1 = 1 Then
                Label89.Text = GetMonitorValueU(RealTimeData(196), 1, False) + "kW"
                Label86.Text = getString(0) & "(Hz)"
                Label90.Text = Format(RealTimeData(210) / 100, "0.00") + "Hz"
            ElseIf unit1 = 2 Then
                Label89.Text = GetMonitorValueU(RealTimeData(196), 1, False) + "kvar"
                Label86.Text = getString(1) & "(V)"
                Label90.Text = Format(RealTimeData(211) / 10, "0.0") + "V"
            ElseIf unit1 = 3 Then
                Label90.Text = "---"
                Label86.Text = "---"
                If BigConfig_2400.ConfigList(65).ModValue = 2 Or BigConfig_2400.ConfigList(65).ModValue = 3 Then
                    Label89.Text = GetMonitorValueU(RealTimeData(196), -1, False) + "kVA"
                Else
                    Label89.Text = GetMonitorValueU(RealTimeData(196), -1, False) + "kW"
                End If
            ElseIf unit1 = 4 Then
                Label90.Text = "---"
                Label86.Text = "---"
                Label89.Text = GetMonitorValueU(RealTimeData(196), -1, False) + "℃"
            End If

        Catch ex As Exception

        End Try
    End Sub


End Class
