<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_PLC_OUT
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_PLC_OUT))
        Me.Btn_OK = New System.Windows.Forms.Button()
        Me.Lbl_Value1 = New System.Windows.Forms.Label()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Pnl_Counter = New System.Windows.Forms.Panel()
        Me.Nud_Counter = New UserControl.MyNumericUpDown()
        Me.Lbl_Counter = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cboAlarm = New UserControl.MyCombobox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NumericUpDown1 = New UserControl.MyNumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cbo_ActionType = New UserControl.MyCombobox()
        Me.Lbl_ConditionType = New System.Windows.Forms.Label()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSPShutdown = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSPTripAndShowndown = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSPTrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSPSafetyStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSPSafetyTrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSPBlock = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSPWarning = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel4.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Pnl_Counter.SuspendLayout()
        CType(Me.Nud_Counter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_OK
        '
        Me.Btn_OK.Location = New System.Drawing.Point(122, 15)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(85, 30)
        Me.Btn_OK.TabIndex = 0
        Me.Btn_OK.Text = "OK"
        Me.Btn_OK.UseVisualStyleBackColor = True
        '
        'Lbl_Value1
        '
        Me.Lbl_Value1.AutoSize = True
        Me.Lbl_Value1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lbl_Value1.Location = New System.Drawing.Point(4, 12)
        Me.Lbl_Value1.Name = "Lbl_Value1"
        Me.Lbl_Value1.Size = New System.Drawing.Size(42, 14)
        Me.Lbl_Value1.TabIndex = 0
        Me.Lbl_Value1.Text = "Value"
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Location = New System.Drawing.Point(230, 15)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(85, 30)
        Me.Btn_Cancel.TabIndex = 0
        Me.Btn_Cancel.Text = "Cancel"
        Me.Btn_Cancel.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Btn_Cancel)
        Me.Panel4.Controls.Add(Me.Btn_OK)
        Me.Panel4.Location = New System.Drawing.Point(6, 155)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(438, 50)
        Me.Panel4.TabIndex = 1
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.Controls.Add(Me.Pnl_Counter)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel1)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(6, 32)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(438, 120)
        Me.FlowLayoutPanel1.TabIndex = 7
        '
        'Pnl_Counter
        '
        Me.Pnl_Counter.Controls.Add(Me.Nud_Counter)
        Me.Pnl_Counter.Controls.Add(Me.Lbl_Counter)
        Me.Pnl_Counter.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Counter.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl_Counter.Name = "Pnl_Counter"
        Me.Pnl_Counter.Size = New System.Drawing.Size(434, 26)
        Me.Pnl_Counter.TabIndex = 0
        '
        'Nud_Counter
        '
        Me.Nud_Counter.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Nud_Counter.Location = New System.Drawing.Point(99, 2)
        Me.Nud_Counter.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Nud_Counter.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Nud_Counter.Name = "Nud_Counter"
        Me.Nud_Counter.Size = New System.Drawing.Size(113, 23)
        Me.Nud_Counter.TabIndex = 1
        Me.Nud_Counter.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Lbl_Counter
        '
        Me.Lbl_Counter.AutoSize = True
        Me.Lbl_Counter.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lbl_Counter.Location = New System.Drawing.Point(4, 6)
        Me.Lbl_Counter.Name = "Lbl_Counter"
        Me.Lbl_Counter.Size = New System.Drawing.Size(63, 14)
        Me.Lbl_Counter.TabIndex = 0
        Me.Lbl_Counter.Text = "Counter#"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cboAlarm)
        Me.Panel2.Controls.Add(Me.Lbl_Value1)
        Me.Panel2.Location = New System.Drawing.Point(0, 26)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(434, 34)
        Me.Panel2.TabIndex = 0
        Me.Panel2.Visible = False
        '
        'cboAlarm
        '
        Me.cboAlarm.DropDownHeight = 1
        Me.cboAlarm.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cboAlarm.FormattingEnabled = True
        Me.cboAlarm.IntegralHeight = False
        Me.cboAlarm.Location = New System.Drawing.Point(99, 8)
        Me.cboAlarm.MaxDropDownItems = 25
        Me.cboAlarm.Name = "cboAlarm"
        Me.cboAlarm.Size = New System.Drawing.Size(278, 22)
        Me.cboAlarm.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 60)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(434, 26)
        Me.Panel1.TabIndex = 0
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(99, 2)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(113, 23)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Value1"
        '
        'Cbo_ActionType
        '
        Me.Cbo_ActionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbo_ActionType.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Cbo_ActionType.FormattingEnabled = True
        Me.Cbo_ActionType.Location = New System.Drawing.Point(105, 5)
        Me.Cbo_ActionType.MaxDropDownItems = 25
        Me.Cbo_ActionType.Name = "Cbo_ActionType"
        Me.Cbo_ActionType.Size = New System.Drawing.Size(278, 22)
        Me.Cbo_ActionType.TabIndex = 5
        '
        'Lbl_ConditionType
        '
        Me.Lbl_ConditionType.AutoSize = True
        Me.Lbl_ConditionType.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lbl_ConditionType.Location = New System.Drawing.Point(10, 9)
        Me.Lbl_ConditionType.Name = "Lbl_ConditionType"
        Me.Lbl_ConditionType.Size = New System.Drawing.Size(84, 14)
        Me.Lbl_ConditionType.TabIndex = 4
        Me.Lbl_ConditionType.Text = "Action Type"
        '
        'Pic1
        '
        Me.Pic1.Image = My.Resources.Resources.flag
        Me.Pic1.Location = New System.Drawing.Point(392, 3)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(45, 45)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 6
        Me.Pic1.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSPShutdown, Me.TSPTripAndShowndown, Me.TSPTrip, Me.TSPSafetyStop, Me.TSPSafetyTrip, Me.TSPBlock, Me.TSPWarning})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(153, 180)
        '
        'TSPShutdown
        '
        Me.TSPShutdown.Name = "TSPShutdown"
        Me.TSPShutdown.Size = New System.Drawing.Size(152, 22)
        Me.TSPShutdown.Text = "报警停机"
        Me.TSPShutdown.Visible = False
        '
        'TSPTripAndShowndown
        '
        Me.TSPTripAndShowndown.Name = "TSPTripAndShowndown"
        Me.TSPTripAndShowndown.Size = New System.Drawing.Size(152, 22)
        Me.TSPTripAndShowndown.Text = "跳闸停机"
        '
        'TSPTrip
        '
        Me.TSPTrip.Name = "TSPTrip"
        Me.TSPTrip.Size = New System.Drawing.Size(152, 22)
        Me.TSPTrip.Text = "跳闸"
        '
        'TSPSafetyStop
        '
        Me.TSPSafetyStop.Name = "TSPSafetyStop"
        Me.TSPSafetyStop.Size = New System.Drawing.Size(152, 22)
        Me.TSPSafetyStop.Text = "安全跳闸停机"
        Me.TSPSafetyStop.Visible = False
        '
        'TSPSafetyTrip
        '
        Me.TSPSafetyTrip.Name = "TSPSafetyTrip"
        Me.TSPSafetyTrip.Size = New System.Drawing.Size(152, 22)
        Me.TSPSafetyTrip.Text = "安全跳闸"
        Me.TSPSafetyTrip.Visible = False
        '
        'TSPBlock
        '
        Me.TSPBlock.Name = "TSPBlock"
        Me.TSPBlock.Size = New System.Drawing.Size(152, 22)
        Me.TSPBlock.Text = "闭锁"
        '
        'TSPWarning
        '
        Me.TSPWarning.Name = "TSPWarning"
        Me.TSPWarning.Size = New System.Drawing.Size(152, 22)
        Me.TSPWarning.Text = "警告"
        '
        'Frm_PLC_OUT
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(451, 208)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Cbo_ActionType)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Lbl_ConditionType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_PLC_OUT"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Frm_PLC_OUT"
        Me.Panel4.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Pnl_Counter.ResumeLayout(False)
        Me.Pnl_Counter.PerformLayout()
        CType(Me.Nud_Counter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_OK As System.Windows.Forms.Button
    Friend WithEvents Lbl_Value1 As System.Windows.Forms.Label
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Pnl_Counter As System.Windows.Forms.Panel
    Friend WithEvents Nud_Counter As UserControl.MyNumericUpDown
    Friend WithEvents Lbl_Counter As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Cbo_ActionType As UserControl.MyCombobox
    Friend WithEvents Lbl_ConditionType As System.Windows.Forms.Label
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents cboAlarm As UserControl.MyCombobox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSPShutdown As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSPTripAndShowndown As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSPTrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSPSafetyStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSPSafetyTrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSPBlock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSPWarning As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown1 As UserControl.MyNumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
