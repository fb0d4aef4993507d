' Localizes and drives a calibration form for bus and generator voltage, power factor, current and
' controller-voltage channels. Load builds two arrays of input boxes, calls LoadXSValue, sets
' ComCmd.ReadJZData and ReadModdataCount, applies captions through Linguister, starts Timer1
' through LoadData and preselects radio buttons from BigConfig_1650. Timer1_Tick then repaints
' readings from the shared RealTimeData and JZSJData buffers on every tick. Which controls it
' enables depends on the active connection, and it uses the isLoad flag set in Load to apply input
' defaults once. The Set handlers derive a new coefficient from a typed reference and the live
' reading, range-check it, store it in JZDataBuf and then raise ComCmd.WriteJZData.
Imports NorleNix.Common
Imports NorleNix.SharedFun

Partial Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks captions by the global Language: the two Chinese values each get their own strings,
    ''' and any other value falls back to English. Every branch sets the same controls, so a control
    ''' added to one branch must be added to the other two, or it keeps its designer caption in
    ''' those languages.
    ''' </summary>
    Public Sub Linguister()
        If Language = _Language.简体中文 Then
            GroupBox2.Text = "母排"
            GroupBox4.Text = "电压"
            Button17.Text = "设置"
            Button18.Text = "设置"
            Button25.Text = "设置"
            Button1.Text = "设置"
            Button2.Text = "设置"
            Button3.Text = "设置"
            Button28.Text = "默认值"
            Button20.Text = "设置全部"

            GroupBox5.Text = "功率因数"
            Button21.Text = "设置"
            Button19.Text = "设置"
            Button16.Text = "设置"
            Button22.Text = "设置"
            Button15.Text = "设置"
            Button14.Text = "设置"
            Button12.Text = "默认值"
            Button13.Text = "设置全部"

            GroupBox7.Text = "电流"
            Button39.Text = "设置"
            Button38.Text = "设置"
            Button37.Text = "设置"
            Button35.Text = "设置"
            Button33.Text = "默认值"
            Button34.Text = "设置全部"
            RadioButton3.Text = "电阻型"
            RadioButton4.Text = "电流型"
            RadioButton5.Text = "电压型"
            Button51.Text = "设置"
            RadioButton1.Text = "电阻型"
            RadioButton6.Text = "电流型"
            RadioButton2.Text = "电压型"
            Button36.Text = "设置"

            GroupBox3.Text = "发电"
            GroupBox1.Text = "电压"
            Button10.Text = "设置"
            Button9.Text = "设置"
            Button8.Text = "设置"
            Button11.Text = "设置"
            Button7.Text = "设置"
            Button6.Text = "设置"
            Button4.Text = "默认值"
            Button5.Text = "设置全部"

            GroupBox6.Text = "功率因数"
            Button31.Text = "设置"
            Button30.Text = "设置"
            Button29.Text = "设置"
            Button32.Text = "设置"
            Button27.Text = "设置"
            Button26.Text = "设置"
            Button23.Text = "默认值"
            Button24.Text = "设置全部"

            GroupBox8.Text = "电源电压"
            Label64.Text = "电源电压"
            Button44.Text = "设置"
            RadioButton9.Text = "最大值"
            RadioButton15.Text = "最小值"
            RadioButton8.Text = "0点"
            Button42.Text = "设置"
            RadioButton10.Text = "最大值"
            RadioButton16.Text = "最小值"
            RadioButton7.Text = "0点"
            Button43.Text = "设置"

            RadioButton12.Text = "最大值"
            RadioButton17.Text = "最小值"
            RadioButton11.Text = "0点"
            Button45.Text = "设置"
            RadioButton14.Text = "最大值"
            RadioButton18.Text = "最小值"
            RadioButton13.Text = "0点"
            Button46.Text = "设置"

            Button47.Text = "恢复出厂值"
            Button48.Text = "恢复标准值"
            Button23.Text = "默认值"
            Button40.Text = "默认值"
            Button49.Text = "默认值"
            Button50.Text = "默认值"
            Button52.Text = "默认值"
            Button53.Text = "默认值"
            Button54.Text = "默认值"
            Button55.Text = "默认值"
            CheckBox1.Text = "HPM6 USB Host输出高"
            CheckBox2.Text = "HPM6D USB Host输出高"
            Button56.Text = "设置"
            Button57.Text = "设置"

            GroupBox16.Text = "模块信息"
            Button58.Text = "设置"
        ElseIf Language = _Language.繁体中文 Then
            GroupBox2.Text = "母排"
            GroupBox4.Text = "電壓"
            Button17.Text = "設置"
            Button18.Text = "設置"
            Button25.Text = "設置"
            Button1.Text = "設置"
            Button2.Text = "設置"
            Button3.Text = "設置"
            Button28.Text = "默認值"
            Button20.Text = "設置全部"

            GroupBox5.Text = "功率因數"
            Button21.Text = "設置"
            Button19.Text = "設置"
            Button16.Text = "設置"
            Button22.Text = "設置"
            Button15.Text = "設置"
            Button14.Text = "設置"
            Button12.Text = "默認值"
            Button13.Text = "設置全部"

            GroupBox7.Text = "電流"
            Button39.Text = "設置"
            Button38.Text = "設置"
            Button37.Text = "設置"
            Button35.Text = "設置"
            Button33.Text = "默認值"
            Button34.Text = "設置全部"
            RadioButton3.Text = "電阻型"
            RadioButton4.Text = "電流型"
            RadioButton5.Text = "電壓型"
            Button51.Text = "設置"
            RadioButton1.Text = "電阻型"
            RadioButton6.Text = "電流型"
            RadioButton2.Text = "電壓型"
            Button36.Text = "設置"

            GroupBox3.Text = "發電"
            GroupBox1.Text = "電壓"
            Button10.Text = "設置"
            Button9.Text = "設置"
            Button8.Text = "設置"
            Button11.Text = "設置"
            Button7.Text = "設置"
            Button6.Text = "設置"
            Button4.Text = "默認值"
            Button5.Text = "設置全部"

            GroupBox6.Text = "功率因數"
            Button31.Text = "設置"
            Button30.Text = "設置"
            Button29.Text = "設置"
            Button32.Text = "設置"
            Button27.Text = "設置"
            Button26.Text = "設置"
            Button23.Text = "默認值"
            Button24.Text = "設置全部"

            GroupBox8.Text = "電源電壓"
            Label64.Text = "電源電壓"
            Button44.Text = "設置"
            RadioButton9.Text = "最大值"
            RadioButton15.Text = "最小值"
            RadioButton8.Text = "0點"
            Button42.Text = "設置"
            RadioButton10.Text = "最大值"
            RadioButton16.Text = "最小值"
            RadioButton7.Text = "0點"
            Button43.Text = "設置"

            RadioButton12.Text = "最大值"
            RadioButton17.Text = "最小值"
            RadioButton11.Text = "0點"
            Button45.Text = "設置"
            RadioButton14.Text = "最大值"
            RadioButton18.Text = "最小值"
            RadioButton13.Text = "0點"
            Button46.Text = "設置"

            Button47.Text = "恢復出廠值"
            Button48.Text = "恢復標準值"
            Button23.Text = "默認值"
            Button40.Text = "默認值"
            Button49.Text = "默認值"
            Button50.Text = "默認值"
            Button52.Text = "默認值"
            Button53.Text = "默認值"
            Button54.Text = "默認值"
            Button55.Text = "默認值"
            CheckBox1.Text = "HPM6 USB Host輸出高"
            CheckBox2.Text = "HPM6D USB Host輸出高"
            Button56.Text = "設置"
            Button57.Text = "設置"

            GroupBox16.Text = "模塊信息"
            Button58.Text = "設置"

        Else
            GroupBox2.Text = "Bus"
            GroupBox4.Text = "Volt"
            Button17.Text = "Set"
            Button18.Text = "Set"
            Button25.Text = "Set"
            Button1.Text = "Set"
            Button2.Text = "Set"
            Button3.Text = "Set"
            Button28.Text = "Default"
            Button20.Text = "Set All"

            GroupBox5.Text = "Power Factor"
            Button21.Text = "Set"
            Button19.Text = "Set"
            Button16.Text = "Set"
            Button22.Text = "Set"
            Button15.Text = "Set"
            Button14.Text = "Set"
            Button12.Text = "Default"
            Button13.Text = "Set All"

            GroupBox7.Text = "Current"
            Button39.Text = "Set"
            Button38.Text = "Set"
            Button37.Text = "Set"
            Button35.Text = "Set"
            Button33.Text = "Default"
            Button34.Text = "Set All"
            RadioButton3.Text = "Resist"
            RadioButton4.Text = "Current"
            RadioButton5.Text = "Voltage"
            Button51.Text = "Set"
            RadioButton1.Text = "Resist"
            RadioButton6.Text = "Current"
            RadioButton2.Text = "Voltage"
            Button36.Text = "Set"

            GroupBox3.Text = "Gen"
            GroupBox1.Text = "Volt"
            Button10.Text = "Set"
            Button9.Text = "Set"
            Button8.Text = "Set"
            Button11.Text = "Set"
            Button7.Text = "Set"
            Button6.Text = "Set"
            Button4.Text = "Default"
            Button5.Text = "Set All"

            GroupBox6.Text = "Power Factor"
            Button31.Text = "Set"
            Button30.Text = "Set"
            Button29.Text = "Set"
            Button32.Text = "Set"
            Button27.Text = "Set"
            Button26.Text = "Set"
            Button23.Text = "Default"
            Button24.Text = "Set All"

            GroupBox8.Text = "Controller Voltage"
            Label64.Text = "Controller Voltage"
            Button44.Text = "Set"
            RadioButton9.Text = "Max"
            RadioButton15.Text = "Min"
            RadioButton8.Text = "Zero Point"
            Button42.Text = "Set"
            RadioButton10.Text = "Max"
            RadioButton16.Text = "Min"
            RadioButton7.Text = "Zero Point"
            Button43.Text = "Set"

            RadioButton12.Text = "Max"
            RadioButton17.Text = "Min"
            RadioButton11.Text = "Zero Point"
            Button45.Text = "Set"
            RadioButton14.Text = "Max"
            RadioButton18.Text = "Min"
            RadioButton13.Text = "Zero Point"
            Button46.Text = "Set"

            Button47.Text = "Restore Factory Value"
            Button48.Text = "Restore Standard Value"
            Button23.Text = "Default"
            Button40.Text = "Default"
            Button49.Text = "Default"
            Button50.Text = "Default"
            Button52.Text = "Default"
            Button53.Text = "Default"
            Button54.Text = "Default"
            Button55.Text = "Default"
            CheckBox1.Text = "HPM6 USB Host Output High"
            CheckBox2.Text = "HPM6D USB Host Output High"
            Button56.Text = "Set"
            Button57.Text = "Set"

            GroupBox16.Text = "Module info"
            Button58.Text = "Set"

        End If
    End Sub


    ''' <summary>
    ''' Runs once before the form is shown. isLoad is set before LoadData starts Timer1, so the
    ''' first tick still sees it True and can apply the NumericUpDown26/30 defaults.
    ''' </summary>
    Private Sub Frm_Calibrate_MultiSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox5.Items.Add("HPM6-PPU")
        ComboBox5.SelectedIndex = 0
        GroupBox4.AllowDrop = True
        GroupBox1.AllowDrop = True
        ' Array order is significant: NumericUpDown16 and NumericUpDown17 sit at positions 0 and
        ' 1, matching coefficient indices 0 and 1 that Button17 and Button18 compute. list1 holds
        ' another six inputs in its own fixed order.
        list = New System.Windows.Forms.NumericUpDown() {Me.NumericUpDown16, Me.NumericUpDown17, Me.NumericUpDown18, Me.NumericUpDown1, Me.NumericUpDown2, Me.NumericUpDown3}
        list1 = New System.Windows.Forms.NumericUpDown() {Me.NumericUpDown8, Me.NumericUpDown7, Me.NumericUpDown6, Me.NumericUpDown9, Me.NumericUpDown5, Me.NumericUpDown4}
        isLoad = True
        LoadXSValue()
        ReadModdataCount = 5
        ComCmd.ReadJZData = True
        Linguister()
        LoadData()
        ' Each controller-voltage channel starts on Zero Point, so the first ticks show the raw
        ' registers 203–206 rather than scaled readings.
        Me.RadioButton8.Checked = True
        Me.RadioButton7.Checked = True
        Me.RadioButton11.Checked = True
        Me.RadioButton13.Checked = True
        ' ConfigList(1) holds the first input type: 0 selects resistance, 1 current and any other
        ' value voltage. ConfigList(44) does the same for the second input. Timer1_Tick reads the
        ' same values again to color these buttons and to scale Label51 and Label52.
        If BigConfig_1650.ConfigList(1).ModValue = 0 Then
            Me.RadioButton3.Checked = True
        ElseIf BigConfig_1650.ConfigList(1).ModValue = 1 Then
            Me.RadioButton4.Checked = True
        Else
            Me.RadioButton5.Checked = True
        End If
        If BigConfig_1650.ConfigList(44).ModValue = 0 Then
            Me.RadioButton1.Checked = True
        ElseIf BigConfig_1650.ConfigList(44).ModValue = 1 Then
            Me.RadioButton6.Checked = True
        Else
            Me.RadioButton2.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the refresh timer and sizes the value and coefficient arrays. An upper bound of 5
    ''' gives six elements, 3 gives four and 0 gives one. ReDim without Preserve drops earlier
    ''' contents, so calling this again resets every stored value.
    ''' </summary>
    Private Sub LoadData()
        Timer1.Enabled = True
        ReDim RValue.MainVolt(5), RValue.GenVolt(5), RValue.MainYin(5), RValue.GenYin(5), RValue.Current(3), RValue.DCvoltage(0)
        ReDim RXishu.MainVolt(5), RXishu.GenVolt(5), RXishu.MainYin(5), RXishu.GenYin(5), RXishu.Current(3), RXishu.DCvoltage(0)
    End Sub

    ''' <summary>
    ''' Only reads shared buffers and updates the screen; nothing is sent from here. Two connection
    ''' groups are tracked. ShowConn or UsbConn 2 or 4 drives the HPM6D USB-host controls. MainConn
    ''' or UsbConn 1 or 3 drives the HPM6 USB-host controls, the module info box and all the
    ''' readings below.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ShowConn Or UsbConn = 2 Or UsbConn = 4 Then
            CheckBox2.Enabled = True
            Label66.Enabled = True
            Button57.Enabled = True
            ' The state label is updated even while disabled. It shows 1 only when USBHost2700_D
            ' is exactly 1, and 0 for any other value.
            Label66.Text = IIf(USBHost2700_D = 1, 1, 0)
        Else
            CheckBox2.Enabled = False
            Label66.Enabled = False
            Button57.Enabled = False
            Label66.Text = IIf(USBHost2700_D = 1, 1, 0)
        End If
        If UsbConn = 1 Or MainConn Or UsbConn = 3 Then
            CheckBox1.Enabled = True
            Label65.Enabled = True
            Button56.Enabled = True
            ' Register 51 of the calibration data is shown the same way: 1 shows 1, anything else
            ' shows 0.
            Label65.Text = IIf(JZSJData(51) = 1, 1, 0)
        Else
            CheckBox1.Enabled = False
            Label65.Enabled = False
            Button56.Enabled = False
            Label65.Text = IIf(JZSJData(51) = 1, 1, 0)
        End If
        If UsbConn = 1 Or MainConn Or UsbConn = 3 Then
            GroupBox16.Visible = True
            ' Register 52 of the calibration data selects the model name: exactly 6700 shows
            ' HPM6-PPU, and any other value shows HPM6.
            If JZSJData(52) = 6700 Then
                Label67.Text = "HPM6-PPU"
            Else
                Label67.Text = "HPM6"
            End If
            Panel1.Enabled = True
            ' Each voltage is a register pair merged by CU16toUInt32, odd index passed first, and
            ' read in tenths. For example, a merged value of 2304 shows 230.4. These same pairs
            ' are the readings the Set handlers divide by.
            Label33.Text = Format(CU16toUInt32(RealTimeData(1), RealTimeData(0)) / 10, "0.0")
            Label35.Text = Format(CU16toUInt32(RealTimeData(3), RealTimeData(2)) / 10, "0.0")
            Label39.Text = Format(CU16toUInt32(RealTimeData(5), RealTimeData(4)) / 10, "0.0")
            Label2.Text = Format(CU16toUInt32(RealTimeData(7), RealTimeData(6)) / 10, "0.0")
            Label3.Text = Format(CU16toUInt32(RealTimeData(9), RealTimeData(8)) / 10, "0.0")
            Label5.Text = Format(CU16toUInt32(RealTimeData(11), RealTimeData(10)) / 10, "0.0")
            Label13.Text = Format(CU16toUInt32(RealTimeData(29), RealTimeData(28)) / 10, "0.0")
            Label12.Text = Format(CU16toUInt32(RealTimeData(31), RealTimeData(30)) / 10, "0.0")
            Label11.Text = Format(CU16toUInt32(RealTimeData(33), RealTimeData(32)) / 10, "0.0")
            Label16.Text = Format(CU16toUInt32(RealTimeData(35), RealTimeData(34)) / 10, "0.0")
            Label9.Text = Format(CU16toUInt32(RealTimeData(37), RealTimeData(36)) / 10, "0.0")
            Label7.Text = Format(CU16toUInt32(RealTimeData(39), RealTimeData(38)) / 10, "0.0")
            ' Power factors are signed thousandths read through Cint16, so a raw 985 shows 0.985.
            ' Registers 90–92 each feed two labels, so both panels always show identical
            ' power-factor readings.
            Label43.Text = Format(Cint16(RealTimeData(90)) / 1000, "0.000")
            Label42.Text = Format(Cint16(RealTimeData(91)) / 1000, "0.000")
            Label41.Text = Format(Cint16(RealTimeData(92)) / 1000, "0.000")
            Label46.Text = Format(Cint16(RealTimeData(90)) / 1000, "0.000")
            Label38.Text = Format(Cint16(RealTimeData(91)) / 1000, "0.000")
            Label31.Text = Format(Cint16(RealTimeData(92)) / 1000, "0.000")
            ' Registers 58–61 and 99 are shown unsigned in tenths; for example, 125 shows 12.5.
            Label55.Text = Format(RealTimeData(58) / 10, "0.0")
            Label54.Text = Format(RealTimeData(59) / 10, "0.0")
            Label53.Text = Format(RealTimeData(60) / 10, "0.0")
            Label49.Text = Format(RealTimeData(61) / 10, "0.0")
            Label61.Text = Format(RealTimeData(99) / 10, "0.0")

            ' Max and Min both show register 197 as signed thousandths, while Zero Point shows the
            ' raw count from register 203. If none of the three is checked, the label keeps its
            ' last text. The next three blocks repeat this for registers 198/204, 199/205 and
            ' 200/206.
            If RadioButton9.Checked = True Or RadioButton15.Checked = True Then
                Label58.Text = Format(Cint16(RealTimeData(197)) / 1000, "0.000")
            ElseIf RadioButton8.Checked = True Then
                Label58.Text = RealTimeData(203)
            End If
            If RadioButton10.Checked = True Or RadioButton16.Checked = True Then
                Label60.Text = Format(Cint16(RealTimeData(198)) / 1000, "0.000")
            ElseIf RadioButton7.Checked = True Then
                Label60.Text = RealTimeData(204)
            End If
            If RadioButton12.Checked = True Or RadioButton17.Checked = True Then
                Label62.Text = Format(Cint16(RealTimeData(199)) / 1000, "0.000")
            ElseIf RadioButton11.Checked = True Then
                Label62.Text = RealTimeData(205)
            End If
            If RadioButton14.Checked = True Or RadioButton18.Checked = True Then
                Label63.Text = Format(Cint16(RealTimeData(200)) / 1000, "0.000")
            ElseIf RadioButton13.Checked = True Then
                Label63.Text = RealTimeData(206)
            End If
            ' The red highlight follows the device configuration value, not the checked button, so
            ' the two can differ. A resistance reading in register 201 is in tenths (3000 shows
            ' 300.0). Current and voltage readings are in thousandths (20000 shows 20.000).
            If BigConfig_1650.ConfigList(1).ModValue = 0 Then
                RadioButton3.ForeColor = Drawing.Color.Red
                RadioButton4.ForeColor = Drawing.Color.Black
                RadioButton5.ForeColor = Drawing.Color.Black
                Label51.Text = Format(RealTimeData(201) / 10, "0.0")
            ElseIf BigConfig_1650.ConfigList(1).ModValue = 1 Then
                RadioButton3.ForeColor = Drawing.Color.Black
                RadioButton4.ForeColor = Drawing.Color.Red
                RadioButton5.ForeColor = Drawing.Color.Black
                Label51.Text = Format(RealTimeData(201) / 1000, "0.000")
            Else
                RadioButton3.ForeColor = Drawing.Color.Black
                RadioButton4.ForeColor = Drawing.Color.Black
                RadioButton5.ForeColor = Drawing.Color.Red
                Label51.Text = Format(RealTimeData(201) / 1000, "0.000")
            End If
            ' Same rule for the second input, using ConfigList(44) and register 202.
            If BigConfig_1650.ConfigList(44).ModValue = 0 Then
                RadioButton1.ForeColor = Drawing.Color.Red
                RadioButton6.ForeColor = Drawing.Color.Black
                RadioButton2.ForeColor = Drawing.Color.Black
                Label52.Text = Format(RealTimeData(202) / 10, "0.0")
            ElseIf BigConfig_1650.ConfigList(44).ModValue = 1 Then
                RadioButton1.ForeColor = Drawing.Color.Black
                RadioButton6.ForeColor = Drawing.Color.Red
                RadioButton2.ForeColor = Drawing.Color.Black
                Label52.Text = Format(RealTimeData(202) / 1000, "0.000")
            Else
                RadioButton1.ForeColor = Drawing.Color.Black
                RadioButton6.ForeColor = Drawing.Color.Black
                RadioButton2.ForeColor = Drawing.Color.Red
                Label52.Text = Format(RealTimeData(202) / 1000, "0.000")
            End If
            ' Takes effect only on the first tick after Load, and only if the HPM6 link is already
            ' up then. Otherwise the else branch clears isLoad and these defaults are never
            ' applied. Value is assigned before DecimalPlaces and Increment, so 300, 20 and 10
            ' must lie within the designer's Minimum and Maximum of each box.
            If isLoad = True Then
                If RadioButton3.Checked Then
                    NumericUpDown26.Value = 300
                    NumericUpDown26.DecimalPlaces = 1
                    NumericUpDown26.Increment = 0.1
                ElseIf RadioButton4.Checked Then
                    NumericUpDown26.Value = 20
                    NumericUpDown26.DecimalPlaces = 3
                    NumericUpDown26.Increment = 0.001
                ElseIf RadioButton5.Checked Then
                    NumericUpDown26.Value = 10
                    NumericUpDown26.DecimalPlaces = 3
                    NumericUpDown26.Increment = 0.001
                End If
                If RadioButton1.Checked Then
                    NumericUpDown30.Value = 300
                    NumericUpDown30.DecimalPlaces = 1
                    NumericUpDown30.Increment = 0.1
                ElseIf RadioButton6.Checked Then
                    NumericUpDown30.Value = 20
                    NumericUpDown30.DecimalPlaces = 3
                    NumericUpDown30.Increment = 0.001
                ElseIf RadioButton2.Checked Then
                    NumericUpDown30.Value = 10
                    NumericUpDown30.DecimalPlaces = 3
                    NumericUpDown30.Increment = 0.001
                End If
            End If
        Else
            ' Without the HPM6 link, the panel stays enabled only when the HPM6D link is up, and
            ' all readings keep their last text.
            Panel1.Enabled = ShowConn Or UsbConn = 2 Or UsbConn = 4
            isLoad = False
            ' Leaving early is fine because isLoad is cleared on the line before; the connected
            ' path clears it after the defaults block instead.
            Exit Sub
        End If
        isLoad = False

    End Sub

    ''' <summary>
    ''' Calibrates coefficient 0 from the reference in NumericUpDown16 and the live reading in
    ''' registers 0/1. A positive WriteJZData means an earlier request is still outstanding, so the
    ''' click is ignored rather than overwriting JZDataBuf.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ReDim JZDataBuf(0)
            ' New coefficient = reference × 10 × current coefficient ÷ reading, because the
            ' reference is in whole units and the reading is in tenths. For a reading of 1 or
            ' more, the divisor equals the reading. Example: reference 230.0, coefficient 10000
            ' and reading 2200 give 2300 × 10000 ÷ 2200 ≈ 10454.5, which Convert.ToInt64 rounds to
            ' 10455.
            JZDataBuf(0) = Convert.ToInt64((NumericUpDown16.Value * 10 * JZSJData(0)) / (Math.Abs(CU16toUInt32(RealTimeData(1), RealTimeData(0)) - 1) + 1))
            ' Results outside 7000–13000 are refused with a message and nothing is queued. With a
            ' current coefficient of 10000, this accepts readings from about 0.77 to 1.43 times
            ' the reference.
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            ' The address is assigned only after JZDataBuf holds a checked value, so the pending
            ' flag never points at an unchecked buffer. Offset 0 selects the first adjust
            ' coefficient.
            ComCmd.WriteJZData = 0 + Mod_Enum_HPM6_PPU.Addr_Config_Adjust
        Catch ex As Exception
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as Button17, but for coefficient 1, using NumericUpDown17 and
    ''' registers 2/3, and queuing at Addr_Config_Adjust + 1.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ReDim JZDataBuf(0)
            ' Example: reference 231.0, coefficient 9800 and reading 2250 give 2310 × 9800 ÷ 2250
            ' ≈ 10061.3, which is stored as 10061 and passes the range check.
            JZDataBuf(0) = Convert.ToInt64((NumericUpDown17.Value * 10 * JZSJData(1)) / (Math.Abs(CU16toUInt32(RealTimeData(3), RealTimeData(2)) - 1) + 1))
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 1 + Mod_Enum_HPM6_PPU.Addr_Config_Adjust
        Catch ex As Exception
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

End Class
