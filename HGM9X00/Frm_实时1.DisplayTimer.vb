' Refreshes the real-time monitoring form on each TmrDisplay tick by turning the shared
' RealTimeData, ModConfig and InitValue arrays into label text, lamp images and control
' visibility. AlarmsDisplay and InputOutput run first. The handler then takes one of two paths.
' When ComData_Err or Com_Err is set, it blanks the readings to dashes and resets lamps, switch
' pictures and the 急停 picture to fixed images. Otherwise it calls ControlTypeVisible and formats
' each reading from its own word in RealTimeData, with ModConfig entries as show/hide flags and
' InitValue(1) choosing the language of the state texts.
Option Explicit On
Imports System.Runtime.InteropServices

Partial Public Class Frm_实时1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two branches do not touch the same set of controls. A property set in only one branch
    ''' keeps the value the other branch last gave it. For example, the failure branch never changes
    ''' Label27 to Label36 visibility, GroupBox3 visibility or Label12 visibility, so those stay as
    ''' the last good tick left them. The failure branch makes PictureBox6, 7, 18 and 19 visible,
    ''' and nothing in this handler ever hides them again.
    ''' </summary>
    Private Sub TmrDisplay_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        ' Byte index used only by the Panel2 and Panel3 loops, which convert it to a control index
        ' and to a 1-based input/output number.
        Dim i As Byte

        ' Both calls come before the communication check, so they run on every tick whether or not
        ' the link is healthy.
        AlarmsDisplay()
        InputOutput()

        i = 0

        ' Or evaluates both flags, and either one being true selects the blank-everything path.
        If ComData_Err Or Com_Err Then
            ' While the link is down, ModConfig(39) only decides whether GroupBox11 and GroupBox4
            ' are enabled. The labels inside both groups receive the dash placeholder in either
            ' case.
            If ModConfig(39) = 0 Then
                GroupBox11.Enabled = False
                Label1.Text = "- - -"
                Label2.Text = "- - -"
                Label3.Text = "- - -"
                Label4.Text = "- - -"
                Label5.Text = "- - -"
                Label6.Text = "- - -"
                Label7.Text = "- - -"
                Label8.Text = "- - -"
                GroupBox4.Enabled = False
                Label63.Text = "- - -"
                Label48.Text = "- - -"
                Label58.Text = "- - -"
                Label60.Text = "- - -"
                Label67.Text = "- - -"
                Label68.Text = "- - -"
                Label70.Text = "- - -"
                Label72.Text = "- - -"
            Else
                GroupBox11.Enabled = True
                Label1.Text = "- - -"
                Label2.Text = "- - -"
                Label3.Text = "- - -"
                Label4.Text = "- - -"
                Label5.Text = "- - -"
                Label6.Text = "- - -"
                Label7.Text = "- - -"
                Label8.Text = "- - -"
                GroupBox4.Enabled = True
                Label63.Text = "- - -"
                Label48.Text = "- - -"
                Label58.Text = "- - -"
                Label60.Text = "- - -"
                Label67.Text = "- - -"
                Label68.Text = "- - -"
                Label70.Text = "- - -"
                Label72.Text = "- - -"
            End If

            ' These readings are blanked whatever their ModConfig enable flags say. Their
            ' visibility keeps whatever the last healthy tick set.
            Label9.Text = "- - -"
            Label10.Text = "- - -"
            Label11.Text = "- - -"
            Label12.Text = "- - -"
            Label12.Text = "- - -"
            Label32.Text = "- - -"
            Label33.Text = "- - -"
            Label34.Text = "- - -"
            Label36.Text = "- - -"
            Label35.Text = "- - -"

            Label38.Text = "- - -"
            Label40.Text = "- - -"


            Label90.Text = "- - -"
            Label91.Text = "- - -"
            Label92.Text = "- - -"


            Label96.Text = "- - -"
            Label97.Text = "- - -"
            Label99.Text = "- - -"

            Label133.Text = "- - -"
            Label135.Text = "- - -"
            Label137.Text = "- - -"
            Label139.Text = "- - -"

            Label132.Text = "- - -"
            Label134.Text = "- - -"
            Label136.Text = "- - -"
            Label138.Text = "- - -"


            ' The date and time labels get fixed masks in the same layout that the healthy path
            ' fills with digits.
            Label118.Text = "XX-XX-XX"
            Label120.Text = "XX:XX:XX"

            ' Every status lamp is reset to the ULight image, so no stale on/off state is shown
            ' while data is not arriving.
            PictureBox26.Image = My.Resources.ULight


            PictureBox27.Image = My.Resources.ULight


            PictureBox28.Image = My.Resources.ULight

            PictureBox29.Image = My.Resources.ULight


            PictureBox30.Image = My.Resources.ULight

            PictureBox31.Image = My.Resources.ULight


            PictureBox32.Image = My.Resources.ULight

            PictureBox33.Image = My.Resources.ULight


            PictureBox34.Image = My.Resources.ULight

            PictureBox35.Image = My.Resources.ULight

            PictureBox6.Visible = True
            PictureBox7.Visible = True
            PictureBox18.Visible = True
            PictureBox19.Visible = True


            ' Each child of Panel2, and below of Panel3, must be a PictureBox, or CType throws
            ' InvalidCastException. Children are visited in their Controls collection order.
            For i = 0 To Panel2.Controls.Count - 1
                CType(Panel2.Controls(i), PictureBox).Image = My.Resources.开关_断
            Next

            For i = 0 To Panel3.Controls.Count - 1
                CType(Panel3.Controls(i), PictureBox).Image = My.Resources.ULight
            Next

            PictureBox24.Image = My.Resources.ULight
            PictureBox25.Image = My.Resources.ULight
            ' While the link is down, PictureBox13 shows 急停_合, which is the same image the healthy
            ' path shows when bit 0 of word 35 is set.
            PictureBox13.Image = My.Resources.急停_合
        Else
            ' Healthy path. ControlTypeVisible runs before any reading is formatted.
            Call ControlTypeVisible()

            ' With ModConfig(39) equal to 0, the two groups are disabled and filled with dashes
            ' exactly as in the failure path. No words 115 to 132 or 211 to 213 are read.
            If ModConfig(39) = 0 Then
                GroupBox11.Enabled = False
                Label1.Text = "- - -"
                Label2.Text = "- - -"
                Label3.Text = "- - -"
                Label4.Text = "- - -"
                Label5.Text = "- - -"
                Label6.Text = "- - -"
                Label7.Text = "- - -"
                Label8.Text = "- - -"
                GroupBox4.Enabled = False
                Label63.Text = "- - -"
                Label48.Text = "- - -"
                Label58.Text = "- - -"
                Label60.Text = "- - -"
                Label67.Text = "- - -"
                Label68.Text = "- - -"
                Label70.Text = "- - -"
                Label72.Text = "- - -"
            Else
                ' Every reading uses the same pattern. Raw &H7FFF is replaced by "++++" and &H7FFE
                ' by "####" in the reading's unit layout, and any other value is formatted. For
                ' pressure, the raw word is shown as kPa, divided by 100 for bar and multiplied by
                ' 0.145 for psi; for example, 250 gives "250kPa,2.50bar,36.25psi".
                If RealTimeData(117) = &H7FFF Then
                    Label1.Text = "++++kPa,++++bar,++++psi"
                ElseIf RealTimeData(117) = &H7FFE Then
                    Label1.Text = "####kPa,####bar,####psi"
                Else
                    ' Division by 100 and multiplication by 0.145 produce Double values, so Format
                    ' with "0.00" always shows two decimals, for example 5 kPa gives "0.05bar" and
                    ' "0.73psi".
                    Label1.Text = CStr(RealTimeData(117)) & "kPa," & _
                    Format((RealTimeData(117) / 100), "0.00") & "bar," & _
                    Format((RealTimeData(117) * 0.145), "0.00") & "psi"
                End If

                If RealTimeData(118) = &H7FFF Then
                    Label2.Text = "++++kPa,++++bar,++++psi"
                ElseIf RealTimeData(118) = &H7FFE Then
                    Label2.Text = "####kPa,####bar,####psi"
                Else
                    Label2.Text = CStr(RealTimeData(118)) & "kPa," & _
                    Format((RealTimeData(118) / 100), "0.00") & "bar," & _
                    Format((RealTimeData(118) * 0.145), "0.00") & "psi"
                End If

                If RealTimeData(119) = &H7FFF Then
                    Label3.Text = "++++°C,++++°F"
                ElseIf RealTimeData(119) = &H7FFE Then
                    Label3.Text = "####°C,####°F"
                Else
                    ' Temperatures pass through SharedFun.Cint16 before display. The Fahrenheit
                    ' figure is 32 + C × 1.8 with format "###"; for example, 25 gives "25°C,77°F".
                    Label3.Text = CStr(SharedFun.Cint16(RealTimeData(119))) & "°C," & Format((32 + (SharedFun.Cint16(RealTimeData(119))) * 1.8), "###") & "°F"
                End If

                If RealTimeData(120) = &H7FFF Then
                    Label4.Text = "++++°C,++++°F"
                ElseIf RealTimeData(120) = &H7FFE Then
                    Label4.Text = "####°C,####°F"
                Else
                    Label4.Text = CStr(SharedFun.Cint16(RealTimeData(120))) & "°C," & Format((32 + (SharedFun.Cint16(RealTimeData(120))) * 1.8), "###") & "°F"
                End If


                If RealTimeData(121) = &H7FFF Then
                    Label5.Text = "++++°C,++++°F"
                ElseIf RealTimeData(121) = &H7FFE Then
                    Label5.Text = "####°C,####°F"
                Else
                    Label5.Text = CStr(SharedFun.Cint16(RealTimeData(121))) & "°C," & Format((32 + (SharedFun.Cint16(RealTimeData(121))) * 1.8), "###") & "°F"
                End If


                If RealTimeData(122) = &H7FFF Then
                    Label6.Text = "++++kPa,++++bar,++++psi"
                ElseIf RealTimeData(122) = &H7FFE Then
                    Label6.Text = "####kPa,####bar,####psi"
                Else
                    Label6.Text = CStr(RealTimeData(122)) & "kPa," & _
                    Format((RealTimeData(122) / 100), "0.00") & "bar," & _
                    Format((RealTimeData(122) * 0.145), "0.00") & "psi"
                End If

                If RealTimeData(123) = &H7FFF Then
                    Label7.Text = "++++ L/h"
                ElseIf RealTimeData(123) = &H7FFE Then
                    Label7.Text = "#### L/h"
                Else
                    ' Flow is stored in tenths. A raw value of 125 is shown as "12.5 L/h", and
                    ' "#######0.0" keeps a leading zero, so 3 becomes "0.3 L/h".
                    Label7.Text = Format((RealTimeData(123) / 10), "#######0.0") & " L/h"
                End If

                If RealTimeData(115) = &H7FFF Then
                    Label38.Text = "++++%"
                ElseIf RealTimeData(115) = &H7FFE Then
                    Label38.Text = "####%"
                Else
                    ' Label38 shows the raw word as a whole percentage, while Label40 is a
                    ' temperature shown in °C only.
                    Label38.Text = CStr(RealTimeData(115)) & "%"
                End If

                If RealTimeData(116) = &H7FFF Then
                    Label40.Text = "++++°C"
                ElseIf RealTimeData(116) = &H7FFE Then
                    Label40.Text = "####°C"
                Else
                    Label40.Text = CStr(SharedFun.Cint16(RealTimeData(116))) & "°C"
                End If

                ' The total is a 32-bit value built from two words, with word 125 as the upper
                ' half and word 124 as the lower half. CInt widens the upper word before the
                ' 16-bit shift. For example, 1 and 10 give 65536 + 10 = "65546 L". The sentinels
                ' here are the 32-bit &H7FFFFFFF and &H7FFFFFFE, not the 16-bit ones.
                If (CInt(RealTimeData(125)) << 16) + RealTimeData(124) = &H7FFFFFFF Then
                    Label8.Text = "++++ L"
                ElseIf (CInt(RealTimeData(125)) << 16) + RealTimeData(124) = &H7FFFFFFE Then
                    Label8.Text = "#### L"
                Else
                    Label8.Text = CStr((CInt(RealTimeData(125)) << 16) + RealTimeData(124)) & " L"
                End If

                ' Both groups are enabled only on this path, after their labels have been filled.
                GroupBox11.Enabled = True
                GroupBox4.Enabled = True

                If RealTimeData(126) = &H7FFF Then
                    Label63.Text = "++++%"
                ElseIf RealTimeData(126) = &H7FFE Then
                    Label63.Text = "####%"
                Else
                    ' Stored in tenths of a percent, so 456 gives "45.6%". Label48 below uses the
                    ' same tenths scaling for volts.
                    Label63.Text = Format((RealTimeData(126) / 10), "0.0") & "%"
                End If

                If RealTimeData(131) = &H7FFF Then
                    Label48.Text = "++++V"
                ElseIf RealTimeData(131) = &H7FFE Then
                    Label48.Text = "####V"
                Else
                    Label48.Text = Format((RealTimeData(131) / 10), "0.0") & "V"
                End If

                If RealTimeData(132) = &H7FFF Then
                    Label58.Text = "++++kPa"
                ElseIf RealTimeData(132) = &H7FFE Then
                    Label58.Text = "####kPa"
                Else
                    Label58.Text = CStr(RealTimeData(132)) & "kPa"
                End If

                If RealTimeData(119) = &H7FFF Then
                    Label72.Text = "++++°C,++++°F"
                ElseIf RealTimeData(119) = &H7FFE Then
                    Label72.Text = "####°C,####°F"
                Else
                    ' Label72 reads the same word 119 as Label3 but shows only the Celsius figure,
                    ' while its sentinel texts still carry both units.
                    Label72.Text = CStr(SharedFun.Cint16(RealTimeData(119))) & "°C"
                End If


                If RealTimeData(211) = &H7FFF Then
                    Label60.Text = "++++%"
                ElseIf RealTimeData(211) = &H7FFE Then
                    Label60.Text = "####%"
                Else
                    ' Stored in hundredths, so 1234 gives "12.34%". Label68 below uses tenths
                    ' instead.
                    Label60.Text = Format((RealTimeData(211) / 100), "0.00") & "%"
                End If

                If RealTimeData(212) = &H7FFF Then
                    Label67.Text = "++++°C"
                ElseIf RealTimeData(212) = &H7FFE Then
                    Label67.Text = "####°C"
                Else
                    Label67.Text = CStr(SharedFun.Cint16(RealTimeData(212))) & "°C"
                End If

                If RealTimeData(213) = &H7FFF Then
                    Label68.Text = "++++%"
                ElseIf RealTimeData(213) = &H7FFE Then
                    Label68.Text = "####%"
                Else
                    Label68.Text = Format((RealTimeData(213) / 10), "0.0") & "%"
                End If

                If RealTimeData(129) = &H7FFF Then
                    Label70.Text = "++++kPa"
                ElseIf RealTimeData(129) = &H7FFE Then
                    Label70.Text = "####kPa"
                Else
                    Label70.Text = CStr(RealTimeData(129)) & "kPa"
                End If
            End If

            ' Readings from here on are shown regardless of ModConfig(39).
            If RealTimeData(94) = &H7FFF Then
                Label9.Text = "++++ r/min "
            ElseIf RealTimeData(94) = &H7FFE Then
                Label9.Text = "#### r/min "
            Else
                ' Speed is shown as the raw integer.
                Label9.Text = CStr(RealTimeData(94)) & " r/min "
            End If

            If RealTimeData(95) = &H7FFF Then
                Label10.Text = "++++ V"
            ElseIf RealTimeData(95) = &H7FFE Then
                Label10.Text = "#### V"
            Else
                ' Both voltages are in tenths. 245 gives "24.5 V" through "###0.0". Label11
                ' appends a trailing space after "V".
                Label10.Text = Format((RealTimeData(95) / 10), "###0.0") & " V"
            End If

            If RealTimeData(96) = &H7FFF Then
                Label11.Text = "++++ V"
            ElseIf RealTimeData(96) = &H7FFE Then
                Label11.Text = "#### V"
            Else
                Label11.Text = Format((RealTimeData(96) / 10), "###0.0") & " V "
            End If

            ' ModConfig(152) equal to 1 shows the signal-strength caption and value, and any other
            ' value hides both.
            If ModConfig(152) = 1 Then
                Label115.Visible = True
                Label12.Visible = True
                ' InitValue(1) picks the text language: 0 uses simplified Chinese, 2 uses
                ' traditional Chinese, and 1 uses English. Any other value leaves Label12's
                ' previous text in place.
                If InitValue(1) = 0 Then
                    ' Word 97 is bucketed. 0 or &H20 and above counts as no signal, &H18 to &H1F
                    ' is strong, &H09 to &H17 is medium, and 1 to 8 is weak. For example, &H10
                    ' falls in the medium band and 5 falls in the weak band.
                    If RealTimeData(97) = 0 Or RealTimeData(97) >= &H20 Then
                        Label12.Text = ("无信号")
                    ElseIf RealTimeData(97) >= &H18 And RealTimeData(97) < &H20 Then
                        Label12.Text = ("强")
                    ElseIf RealTimeData(97) > &H8 And RealTimeData(97) < &H18 Then
                        Label12.Text = ("中")
                    Else
                        Label12.Text = ("弱")
                    End If
                ElseIf InitValue(1) = 2 Then
                    If RealTimeData(97) = 0 Or RealTimeData(97) >= &H20 Then
                        Label12.Text = ("無信號")
                    ElseIf RealTimeData(97) >= &H18 And RealTimeData(97) < &H20 Then
                        Label12.Text = ("强")
                    ElseIf RealTimeData(97) > &H8 And RealTimeData(97) < &H18 Then
                        Label12.Text = ("中")
                    Else
                        Label12.Text = ("弱")
                    End If
                ElseIf InitValue(1) = 1 Then
                    If RealTimeData(97) = 0 Or RealTimeData(97) >= &H20 Then
                        Label12.Text = ("No Signal")
                    ElseIf RealTimeData(97) >= &H18 And RealTimeData(97) < &H20 Then
                        Label12.Text = ("Strong")
                    ElseIf RealTimeData(97) > &H8 And RealTimeData(97) < &H18 Then
                        Label12.Text = ("Medium")
                    Else
                        Label12.Text = ("Weak")
                    End If
                End If
            Else
                Label115.Visible = False
                Label12.Visible = False
            End If

            ' Each optional sensor uses the same rule. A zero ModConfig flag hides both the
            ' caption label and the value label without reading the data word. A non-zero flag
            ' formats the word and shows both labels.
            If ModConfig(278) = 0 Then
                Label27.Visible = False
                Label32.Visible = False
            Else
                If RealTimeData(102) = &H7FFF Then
                    Label32.Text = "++++°C,++++°F"
                ElseIf RealTimeData(102) = &H7FFE Then
                    Label32.Text = "####°C,####°F"
                Else
                    Label32.Text = CStr(SharedFun.Cint16(RealTimeData(102))) & "°C," & Format((32 + (SharedFun.Cint16(RealTimeData(102))) * 1.8), "###") & "°F"
                End If
                Label27.Visible = True
                Label32.Visible = True
            End If

            If ModConfig(329) = 0 Then
                Label28.Visible = False
                Label33.Visible = False
            Else
                If RealTimeData(104) = &H7FFF Then
                    Label33.Text = "++++kPa,++++bar,++++psi"
                ElseIf RealTimeData(104) = &H7FFE Then
                    Label33.Text = "####kPa,####bar,####psi"
                Else
                    ' Formatted like the other pressures, with kPa as the raw value, bar as kPa /
                    ' 100 and psi as kPa × 0.145.
                    Label33.Text = CStr(RealTimeData(104)) & "kPa," & _
                    Format((RealTimeData(104) / 100), "0.00") & "bar," & _
                    Format((RealTimeData(104) * 0.145), "0.00") & "psi"
                End If
                Label28.Visible = True
                Label33.Visible = True
            End If

            If ModConfig(372) = 0 Then
                Label29.Visible = False
                Label34.Visible = False
            Else
                If RealTimeData(106) = &H7FFF Then
                    Label34.Text = "++++%"
                ElseIf RealTimeData(106) = &H7FFE Then
                    Label34.Text = "####%"
                Else
                    ' Shown as a raw integer percentage with no scaling.
                    Label34.Text = CStr(RealTimeData(106)) & "%"
                End If
                Label29.Visible = True
                Label34.Visible = True
            End If

            If ModConfig(419) = 0 Then
                Label30.Visible = False
                Label35.Visible = False
            Else
                ' SensorName is called with a fixed name before the value is formatted.
                ' ModConfig(418) then selects the unit layout: 1 is temperature, 2 is pressure and
                ' 3 is percent.
                Call SensorName("可编程传感器1")
                ' A ModConfig(418) value outside 1 to 3 matches no Case, so Label35 keeps its
                ' previous text while still being made visible.
                Select Case ModConfig(418)
                    Case 1
                        If RealTimeData(108) = &H7FFF Then
                            Label35.Text = "++++°C,++++°F"
                        ElseIf RealTimeData(108) = &H7FFE Then
                            Label35.Text = "####°C,####°F"
                        Else
                            Label35.Text = CStr(SharedFun.Cint16(RealTimeData(108))) & "°C," & Format((32 + (SharedFun.Cint16(RealTimeData(108))) * 1.8), "###") & "°F"
                        End If
                    Case 2
                        If RealTimeData(108) = &H7FFF Then
                            Label35.Text = "++++kPa,++++bar,++++psi"
                        ElseIf RealTimeData(108) = &H7FFE Then
                            Label35.Text = "####kPa,####bar,####psi"
                        Else
                            Label35.Text = CStr(RealTimeData(108)) & "kPa," & _
                            Format((RealTimeData(108) / 100), "0.00") & "bar," & _
                            Format((RealTimeData(108) * 0.145), "0.00") & "psi"
                        End If
                    Case 3
                        If RealTimeData(108) = &H7FFF Then
                            Label35.Text = "++++%"
                        ElseIf RealTimeData(108) = &H7FFE Then
                            Label35.Text = "####%"
                        Else
                            Label35.Text = CStr(RealTimeData(108)) & "%"
                        End If
                End Select
                Label30.Visible = True
                Label35.Visible = True
            End If

            If ModConfig(462) = 0 Then
                Label31.Visible = False
                Label36.Visible = False
            Else
                ' Same scheme for the second programmable sensor, driven by ModConfig(462) for
                ' visibility, ModConfig(461) for unit type and word 110 for the value.
                Call SensorName("可编程传感器2")
                Select Case ModConfig(461)
                    Case 1
                        If RealTimeData(110) = &H7FFF Then
                            Label36.Text = "++++°C,++++°F"
                        ElseIf RealTimeData(110) = &H7FFE Then
                            Label36.Text = "####°C,####°F"
                        Else
                            Label36.Text = CStr(SharedFun.Cint16(RealTimeData(110))) & "°C," & Format((32 + (SharedFun.Cint16(RealTimeData(110))) * 1.8), "###") & "°F"
                        End If
                    Case 2
                        If RealTimeData(110) = &H7FFF Then
                            Label36.Text = "++++kPa,++++bar,++++psi"
                        ElseIf RealTimeData(110) = &H7FFE Then
                            Label36.Text = "####kPa,####bar,####psi"
                        Else
                            Label36.Text = CStr(RealTimeData(110)) & "kPa," & _
                            Format((RealTimeData(110) / 100), "0.00") & "bar," & _
                            Format((RealTimeData(110) * 0.145), "0.00") & "psi"
                        End If
                    Case 3
                        If RealTimeData(110) = &H7FFF Then
                            Label36.Text = "++++%"
                        ElseIf RealTimeData(110) = &H7FFE Then
                            Label36.Text = "####%"
                        Else
                            Label36.Text = CStr(RealTimeData(110)) & "%"
                        End If
                End Select
                Label31.Visible = True
                Label36.Visible = True
            End If

            ' IIf evaluates both arguments and returns an Object, which CBool converts back. The
            ' group is shown only when ModConfig(267) is exactly 1, and Label90 follows the
            ' group's visibility.
            GroupBox3.Visible = CBool(IIf(ModConfig(267) = 1, True, False))
            Label90.Visible = GroupBox3.Visible

            ' The colon in "######0:" is a literal, so hour, minute and second words of 123, 4 and
            ' 5 become "123:04:05". The hour part grows without padding beyond one digit.
            Label90.Text = Format(RealTimeData(164), "######0:") & Format(RealTimeData(165), "00:") & Format(RealTimeData(166), "00")
            Label91.Text = Format(RealTimeData(152), "######0:") & Format(RealTimeData(153), "00:") & Format(RealTimeData(154), "00")
            ' Label92 shows word 155 as an unscaled integer.
            Label92.Text = CStr(RealTimeData(155))

            ' SharedFun.CU16toInt32 combines two words, with the higher-indexed word passed first,
            ' and the result is in tenths. A combined value of 12345 is shown as "1234.5".
            Label96.Text = Format(SharedFun.CU16toInt32(RealTimeData(157), RealTimeData(156)) / 10, "0.0")
            Label97.Text = Format(SharedFun.CU16toInt32(RealTimeData(159), RealTimeData(158)) / 10, "0.0")
            Label99.Text = Format(SharedFun.CU16toInt32(RealTimeData(161), RealTimeData(160)) / 10, "0.0")

            ' The year word is padded to two digits and Right keeps only the last two, so 123
            ' becomes "23" and 7 becomes "07" after the "20" prefix. The month uses the same rule,
            ' while the day is only padded.
            Label118.Text = "20" & Strings.Right(Format(RealTimeData(178), "00"), 2) & "-" & _
            Strings.Right(Format(RealTimeData(179), "00"), 2) & "-" & _
            Format(RealTimeData(180), "00")

            ' Each time component is padded to two digits with no range check, so 5 becomes "05".
            Label120.Text = Format(RealTimeData(182), "00") & ":" & _
            Format(RealTimeData(183), "00") & ":" & _
            Format(RealTimeData(184), "00")




            ' The three language branches below are identical apart from which table they read: _C
            ' for 0, _TW for 2 and _E for 1. A change to one branch has to be repeated in the
            ' other two. Any other InitValue(1) leaves every state label and countdown unchanged.
            If InitValue(1) = 0 Then



                Label132.Text = ParaSet.EngState_C(RealTimeData(142))


                ' A zero countdown hides both its caption and value. Any non-zero value is shown
                ' in whole seconds as stored.
                If RealTimeData(143) = 0 Then
                    Label126.Visible = False
                    Label133.Visible = False
                Else
                    Label133.Text = CStr(RealTimeData(143)) & "s"
                    Label126.Visible = True
                    Label133.Visible = True
                End If

                Label134.Text = ParaSet.RemoteStartState_C(RealTimeData(144))

                If RealTimeData(145) = 0 Then
                    Label142.Visible = False
                    Label135.Visible = False
                Else
                    ' For the five listed controller names, this countdown word counts twentieths
                    ' of a second; for every other name it counts tenths. CLng rounds half to
                    ' even, so 130 / 20 = 6.5 gives "6s" and 150 / 20 = 7.5 gives "8s".
                    If Define.MonitoringControl.ConName = "HGM9510" Or _
                       Define.MonitoringControl.ConName = "HGM9520" Or _
                       Define.MonitoringControl.ConName = "HGM9560" Or _
                       Define.MonitoringControl.ConName = "HGM9530" Or _
                       Define.MonitoringControl.ConName = "HGM9540" Then
                        Label135.Text = CStr(CLng(RealTimeData(145) / 20)) & "s"
                    Else
                        Label135.Text = CStr(CLng(RealTimeData(145) / 10)) & "s"

                    End If


                    Label142.Visible = True
                    Label135.Visible = True
                End If

                ' The transfer-switch state text comes from Define.MonitoringControl, whereas the
                ' other three state texts come from ParaSet.
                Label136.Text = Define.MonitoringControl.ATSState_C(RealTimeData(146))

                If RealTimeData(147) = 0 Then
                    Label103.Visible = False
                    Label137.Visible = False
                Else
                    Label137.Text = CStr(RealTimeData(147)) & "s"
                    Label103.Visible = True
                    Label137.Visible = True
                End If

                Label138.Text = ParaSet.MainState_C(RealTimeData(148))

                If RealTimeData(149) = 0 Then
                    Label131.Visible = False
                    Label139.Visible = False
                Else
                    If Define.MonitoringControl.ConName = "HGM9510" Or _
                       Define.MonitoringControl.ConName = "HGM9520" Or _
                       Define.MonitoringControl.ConName = "HGM9560" Or _
                       Define.MonitoringControl.ConName = "HGM9530" Or _
                       Define.MonitoringControl.ConName = "HGM9540" Then
                        ' Same divisor rule as Label135: divide by 20 for the five listed names
                        ' and by 10 otherwise, with the same half-to-even rounding.
                        Label139.Text = CStr(CLng(RealTimeData(149) / 20)) & "s"
                    Else
                        Label139.Text = CStr(CLng(RealTimeData(149) / 10)) & "s"

                    End If

                    Label131.Visible = True
                    Label139.Visible = True
                End If
            ElseIf InitValue(1) = 2 Then


                ' Traditional-Chinese branch, which mirrors the branch for InitValue(1) = 0 word
                ' for word.
                Label132.Text = ParaSet.EngState_TW(RealTimeData(142))


                If RealTimeData(143) = 0 Then
                    Label126.Visible = False
                    Label133.Visible = False
                Else
                    Label133.Text = CStr(RealTimeData(143)) & "s"
                    Label126.Visible = True
                    Label133.Visible = True
                End If


                Label134.Text = ParaSet.RemoteStartState_TW(RealTimeData(144))

                If RealTimeData(145) = 0 Then
                    Label142.Visible = False
                    Label135.Visible = False
                Else
                    If Define.MonitoringControl.ConName = "HGM9510" Or _
                      Define.MonitoringControl.ConName = "HGM9520" Or _
                      Define.MonitoringControl.ConName = "HGM9560" Or _
                      Define.MonitoringControl.ConName = "HGM9530" Or _
                      Define.MonitoringControl.ConName = "HGM9540" Then
                        Label135.Text = CStr(CLng(RealTimeData(145) / 20)) & "s"
                    Else
                        Label135.Text = CStr(CLng(RealTimeData(145) / 10)) & "s"

                    End If

                    Label142.Visible = True
                    Label135.Visible = True
                End If


                Label136.Text = Define.MonitoringControl.ATSState_TW(RealTimeData(146))

                If RealTimeData(147) = 0 Then
                    Label103.Visible = False
                    Label137.Visible = False
                Else
                    Label137.Text = CStr(RealTimeData(147)) & "s"
                    Label103.Visible = True
                    Label137.Visible = True
                End If

                Label138.Text = ParaSet.MainState_TW(RealTimeData(148))

                If RealTimeData(149) = 0 Then
                    Label131.Visible = False
                    Label139.Visible = False
                Else
                    If Define.MonitoringControl.ConName = "HGM9510" Or _
                    Define.MonitoringControl.ConName = "HGM9520" Or _
                    Define.MonitoringControl.ConName = "HGM9560" Or _
                    Define.MonitoringControl.ConName = "HGM9530" Or _
                    Define.MonitoringControl.ConName = "HGM9540" Then
                        Label139.Text = CStr(CLng(RealTimeData(149) / 20)) & "s"
                    Else
                        Label139.Text = CStr(CLng(RealTimeData(149) / 10)) & "s"

                    End If


                    Label131.Visible = True
                    Label139.Visible = True
                End If
            ElseIf InitValue(1) = 1 Then



                ' English branch, which likewise mirrors the other two.
                Label132.Text = ParaSet.EngState_E(RealTimeData(142))


                If RealTimeData(143) = 0 Then
                    Label126.Visible = False
                    Label133.Visible = False
                Else
                    Label133.Text = CStr(RealTimeData(143)) & "s"
                    Label126.Visible = True
                    Label133.Visible = True
                End If


                Label134.Text = ParaSet.RemoteStartState_E(RealTimeData(144))

                If RealTimeData(145) = 0 Then
                    Label142.Visible = False
                    Label135.Visible = False
                Else
                    If Define.MonitoringControl.ConName = "HGM9510" Or _
                      Define.MonitoringControl.ConName = "HGM9520" Or _
                      Define.MonitoringControl.ConName = "HGM9560" Or _
                      Define.MonitoringControl.ConName = "HGM9530" Or _
                      Define.MonitoringControl.ConName = "HGM9540" Then
                        Label135.Text = CStr(CLng(RealTimeData(145) / 20)) & "s"
                    Else
                        Label135.Text = CStr(CLng(RealTimeData(145) / 10)) & "s"

                    End If

                    Label142.Visible = True
                    Label135.Visible = True
                End If

                Label136.Text = Define.MonitoringControl.ATSState_E(RealTimeData(146))

                If RealTimeData(147) = 0 Then
                    Label103.Visible = False
                    Label137.Visible = False
                Else
                    Label137.Text = CStr(RealTimeData(147)) & "s"
                    Label103.Visible = True
                    Label137.Visible = True
                End If

                Label138.Text = ParaSet.MainState_E(RealTimeData(148))

                If RealTimeData(149) = 0 Then
                    Label131.Visible = False
                    Label139.Visible = False
                Else
                    If Define.MonitoringControl.ConName = "HGM9510" Or _
                    Define.MonitoringControl.ConName = "HGM9520" Or _
                    Define.MonitoringControl.ConName = "HGM9560" Or _
                    Define.MonitoringControl.ConName = "HGM9530" Or _
                    Define.MonitoringControl.ConName = "HGM9540" Then
                        Label139.Text = CStr(CLng(RealTimeData(149) / 20)) & "s"
                    Else
                        Label139.Text = CStr(CLng(RealTimeData(149) / 10)) & "s"

                    End If

                    Label131.Visible = True
                    Label139.Visible = True
                End If
            End If

            ' Each call pairs a lamp with a bit of monitor word GenSet (0) or word 43. The indices
            ' follow the lamp layout, not a numeric order.
            Call LedDisplayN1(PictureBox26, GenSet, 11)

            Call LedDisplayN1(PictureBox27, GenSet, 10)

            Call LedDisplayN1(PictureBox28, GenSet, 8)

            Call LedDisplayN1(PictureBox29, GenSet, 9)

            ' Four consecutive bits of word 43 drive PictureBox30 to PictureBox33 in order.
            ' PictureBox35 takes bit 4, and PictureBox34 in between reads bit 0 of GenSet.
            Call LedDisplayN1(PictureBox30, 43, 0)
            Call LedDisplayN1(PictureBox31, 43, 1)
            Call LedDisplayN1(PictureBox32, 43, 2)
            Call LedDisplayN1(PictureBox33, 43, 3)
            Call LedDisplayN1(PictureBox34, GenSet, 0)
            Call LedDisplayN1(PictureBox35, 43, 4)

            ' The input number comes from the child's position in Panel2.Controls, so reordering
            ' the controls changes which input each picture shows. Enum.Parse throws
            ' ArgumentException if JianKong36 has no member with the built name, so Panel2 must
            ' not hold more pictures than that enum has inputs.
            For i = 0 To Panel2.Controls.Count - 1
                Call DigitalDisplayN(CType(Panel2.Controls.Item(i), PictureBox), _
                     35, _
                     CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong36), _
                     "输入口" & CStr(i + 1) & "状态")))
            Next

            ' Same position-to-name mapping for the programmable outputs in word 37, resolved
            ' through JianKong38 and shown with the lamp routine rather than DigitalDisplayN.
            For i = 0 To Panel3.Controls.Count - 1
                Call LedDisplayN1(CType(Panel3.Controls.Item(i), PictureBox), _
                     37, _
                     CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong38), _
                     "可编程输出口" & CStr(i + 1) & "状态")))
            Next

            ' These two lamps read bits 0 and 1 of word 37 directly rather than through the enum.
            Call LedDisplayN1(PictureBox24, 37, 0)
            Call LedDisplayN1(PictureBox25, 37, 1)

            ' Bit 0 of word 35 selects the 急停 picture: 急停_合 when set and 急停_断 when clear.
            If BitDataN(35, 0) Then
                PictureBox13.Image = My.Resources.急停_合
            Else
                PictureBox13.Image = My.Resources.急停_断

            End If
        End If

    End Sub

End Class
