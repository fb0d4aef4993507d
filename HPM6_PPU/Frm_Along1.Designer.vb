<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Along1
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Along1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cbo_6 = New UserControl.MyCombobox()
        Me.cbo_5 = New UserControl.MyCombobox()
        Me.cbo_4 = New UserControl.MyCombobox()
        Me.cbo_3 = New UserControl.MyCombobox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cbo_2 = New UserControl.MyCombobox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cbo_1 = New UserControl.MyCombobox()
        Me.AxTChart1 = New AxTeeChart.AxTChart()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.AxTChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.cbo_6)
        Me.Panel1.Controls.Add(Me.cbo_5)
        Me.Panel1.Controls.Add(Me.cbo_4)
        Me.Panel1.Controls.Add(Me.cbo_3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.cbo_2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.cbo_1)
        Me.Panel1.Controls.Add(Me.AxTChart1)
        Me.Panel1.Name = "Panel1"
        '
        'cbo_6
        '
        resources.ApplyResources(Me.cbo_6, "cbo_6")
        Me.cbo_6.BackColor = System.Drawing.SystemColors.Window
        Me.cbo_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbo_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbo_6.Name = "cbo_6"
        '
        'cbo_5
        '
        resources.ApplyResources(Me.cbo_5, "cbo_5")
        Me.cbo_5.BackColor = System.Drawing.SystemColors.Window
        Me.cbo_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbo_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbo_5.Name = "cbo_5"
        '
        'cbo_4
        '
        resources.ApplyResources(Me.cbo_4, "cbo_4")
        Me.cbo_4.BackColor = System.Drawing.SystemColors.Window
        Me.cbo_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbo_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbo_4.Name = "cbo_4"
        '
        'cbo_3
        '
        resources.ApplyResources(Me.cbo_3, "cbo_3")
        Me.cbo_3.BackColor = System.Drawing.SystemColors.Window
        Me.cbo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbo_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbo_3.Name = "cbo_3"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cbo_2
        '
        resources.ApplyResources(Me.cbo_2, "cbo_2")
        Me.cbo_2.BackColor = System.Drawing.SystemColors.Window
        Me.cbo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbo_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbo_2.Name = "cbo_2"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cbo_1
        '
        resources.ApplyResources(Me.cbo_1, "cbo_1")
        Me.cbo_1.BackColor = System.Drawing.SystemColors.Window
        Me.cbo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbo_1.Name = "cbo_1"
        '
        'AxTChart1
        '
        resources.ApplyResources(Me.AxTChart1, "AxTChart1")
        Me.AxTChart1.Name = "AxTChart1"
        Me.AxTChart1.OcxState = CType(resources.GetObject("AxTChart1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Frm_Along1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Along1"
        Me.Panel1.ResumeLayout(False)
        CType(Me.AxTChart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AxTChart1 As AxTeeChart.AxTChart
    Public WithEvents cbo_1 As UserControl.MyCombobox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents cbo_2 As UserControl.MyCombobox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents cbo_6 As UserControl.MyCombobox
    Public WithEvents cbo_5 As UserControl.MyCombobox
    Public WithEvents cbo_4 As UserControl.MyCombobox
    Public WithEvents cbo_3 As UserControl.MyCombobox

End Class
