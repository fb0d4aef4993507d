<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_TimeAdjust
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆盖 Dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown13 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown12 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown11 As UserControl.MyNumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown8 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown3 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown10 As UserControl.MyNumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown7 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown2 As UserControl.MyNumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown5 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown1 As UserControl.MyNumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NumericUpDown6 As UserControl.MyNumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown14 As UserControl.MyNumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown16 As UserControl.MyNumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown15 As UserControl.MyNumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown18 As UserControl.MyNumericUpDown
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown20 As UserControl.MyNumericUpDown
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown21 As UserControl.MyNumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
End Class
