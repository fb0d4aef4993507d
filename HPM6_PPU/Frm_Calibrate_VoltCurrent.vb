' A Windows form made of controls and shared default values: mains and generator voltages are
' whole-number UShort fields, and load currents and battery voltage are Double fields. When the
' form closes, it stops Timer1, turns off ComCmd.ReadJZData and only then calls SaveXSValue, so
' saving follows the shutdown of periodic activity. The class is declared Partial, so its members
' can be combined with other declarations of the same class.
Imports NorleNix.Common
Imports NorleNix.Common.JZDefine
Imports UserControl

Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is declared WithEvents so that handler methods can attach to its events through
    ''' Handles clauses. As Friend members, they are reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDown30 As UserControl.MyNumericUpDown
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown26 As UserControl.MyNumericUpDown
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown35 As UserControl.MyNumericUpDown
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown34 As UserControl.MyNumericUpDown
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown33 As UserControl.MyNumericUpDown
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown31 As UserControl.MyNumericUpDown
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Unlike the other controls, this combo box is Public, so code in other assemblies that holds
    ''' a form instance can reach it too.
    ''' </summary>
    Public WithEvents ComboBox5 As UserControl.MyCombobox
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label

#Region "==Variables=================================="

    'Mains voltage
    Private Shared Mains_U12 As UShort = 380
    ''' <summary>
    ''' These values are Shared, so they belong to the class rather than to one form instance, and
    ''' any change lasts for the life of the process across repeated openings of the form. UShort
    ''' holds whole volts from 0 to 65535.
    ''' </summary>
    Private Shared Mains_U23 As UShort = 380
    Private Shared Mains_U31 As UShort = 380
    ''' <summary>
    ''' The phase defaults are the line defaults divided by the square root of three: 380 / 1.732 ≈
    ''' 219.4, rounded to 220.
    ''' </summary>
    Private Shared Mains_U1 As UShort = 220
    Private Shared Mains_U2 As UShort = 220
    Private Shared Mains_U3 As UShort = 220
    'Gen voltage
    Private Shared Gen_U12 As UShort = 380
    ''' <summary>
    ''' The generator defaults match the mains defaults pair by pair.
    ''' </summary>
    Private Shared Gen_U23 As UShort = 380
    Private Shared Gen_U31 As UShort = 380
    Private Shared Gen_U1 As UShort = 220
    Private Shared Gen_U2 As UShort = 220
    Private Shared Gen_U3 As UShort = 220

    'Load current
    Private Shared Load_I1 As Double = 500
    ''' <summary>
    ''' Currents are Double, so unlike the voltages they can hold fractional values. The neutral
    ''' default matches the three phase defaults.
    ''' </summary>
    Private Shared Load_I2 As Double = 500
    Private Shared Load_I3 As Double = 500
    Private Shared Load_IN As Double = 500

    'Battery voltage
    Private Shared Voltage_B As Double = 27.6

#End Region


    '================================================================
    Private Sub Frm_Calibrate_MultiSet_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The order on closing is fixed here: the timer is stopped first, the read flag is cleared
        ' next, and saving runs last, after both are switched off.
        Timer1.Enabled = False
        ComCmd.ReadJZData = False '关闭读值

        ' FormClosed fires however the form was closed, so saving runs on every close.
        SaveXSValue()
    End Sub

    '显示系数
    Private Sub LoadXSValue()

    End Sub
    '保存系数
    Private Sub SaveXSValue()

    End Sub


End Class
