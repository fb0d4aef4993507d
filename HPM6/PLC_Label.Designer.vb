<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PLC_Label
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PicMove = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.lblid = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmInsert = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PicMove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(97, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(605, 21)
        Me.TextBox1.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(97, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(605, 46)
        Me.Label1.TabIndex = 10
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicMove
        '
        Me.PicMove.Image = Global.HPM6.My.Resources.Resources.Updown
        Me.PicMove.Location = New System.Drawing.Point(78, 8)
        Me.PicMove.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMove.Name = "PicMove"
        Me.PicMove.Size = New System.Drawing.Size(12, 32)
        Me.PicMove.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMove.TabIndex = 11
        Me.PicMove.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.Image = Global.HPM6.My.Resources.Resources.delete1
        Me.Pic1.Location = New System.Drawing.Point(43, 11)
        Me.Pic1.Margin = New System.Windows.Forms.Padding(0)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(26, 26)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 7
        Me.Pic1.TabStop = False
        '
        'lblid
        '
        Me.lblid.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblid.Location = New System.Drawing.Point(0, 14)
        Me.lblid.Name = "lblid"
        Me.lblid.Size = New System.Drawing.Size(37, 20)
        Me.lblid.TabIndex = 12
        Me.lblid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCopy, Me.ToolStripSeparator1, Me.tsmInsert})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(101, 54)
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(100, 22)
        Me.tsmCopy.Text = "复制"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(97, 6)
        '
        'tsmInsert
        '
        Me.tsmInsert.Name = "tsmInsert"
        Me.tsmInsert.Size = New System.Drawing.Size(100, 22)
        Me.tsmInsert.Text = "插入"
        '
        'PLC_Label
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.PicMove)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblid)
        Me.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Name = "PLC_Label"
        Me.Size = New System.Drawing.Size(705, 50)
        CType(Me.PicMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PicMove As System.Windows.Forms.PictureBox
    Friend WithEvents lblid As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmInsert As System.Windows.Forms.ToolStripMenuItem

End Class
