<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PLC_User_Head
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PLC_User_Head))
        Me.LineA = New System.Windows.Forms.Label
        Me.PicMove = New System.Windows.Forms.PictureBox
        Me.Pic1 = New System.Windows.Forms.PictureBox
        Me.Pic2 = New System.Windows.Forms.PictureBox
        CType(Me.PicMove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LineA
        '
        Me.LineA.BackColor = System.Drawing.Color.Black
        Me.LineA.Location = New System.Drawing.Point(55, 36)
        Me.LineA.Margin = New System.Windows.Forms.Padding(0)
        Me.LineA.Name = "LineA"
        Me.LineA.Size = New System.Drawing.Size(35, 3)
        Me.LineA.TabIndex = 1
        '
        'PicMove
        '
        Me.PicMove.Image = My.Resources.Updown
        Me.PicMove.Location = New System.Drawing.Point(42, 2)
        Me.PicMove.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMove.Name = "PicMove"
        Me.PicMove.Size = New System.Drawing.Size(12, 32)
        Me.PicMove.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMove.TabIndex = 6
        Me.PicMove.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.Image = My.Resources.delete1
        Me.Pic1.Location = New System.Drawing.Point(7, 7)
        Me.Pic1.Margin = New System.Windows.Forms.Padding(0)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(26, 26)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 5
        Me.Pic1.TabStop = False
        '
        'Pic2
        '
        Me.Pic2.Image = CType(resources.GetObject("Pic2.Image"), System.Drawing.Image)
        Me.Pic2.Location = New System.Drawing.Point(4, 36)
        Me.Pic2.Margin = New System.Windows.Forms.Padding(0)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(32, 32)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic2.TabIndex = 4
        Me.Pic2.TabStop = False
        '
        'PLC_User_Head
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.PicMove)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.Pic2)
        Me.Controls.Add(Me.LineA)
        Me.Name = "PLC_User_Head"
        Me.Size = New System.Drawing.Size(PLC_User_Head.Len, 81)
        CType(Me.PicMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LineA As System.Windows.Forms.Label
    Friend WithEvents Pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicMove As System.Windows.Forms.PictureBox
End Class
