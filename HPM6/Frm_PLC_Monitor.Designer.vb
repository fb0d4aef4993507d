<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_PLC_Monitor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_PLC_Monitor))
        Me.DGVTimer = New System.Windows.Forms.DataGridView
        Me.DGVVar = New System.Windows.Forms.DataGridView
        Me.DGVCounter = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.DGVFlag = New System.Windows.Forms.DataGridView
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        CType(Me.DGVTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVVar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGVTimer
        '
        Me.DGVTimer.AllowUserToAddRows = False
        Me.DGVTimer.AllowUserToResizeColumns = False
        Me.DGVTimer.AllowUserToResizeRows = False
        Me.DGVTimer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DGVTimer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTimer.ColumnHeadersVisible = False
        Me.DGVTimer.Location = New System.Drawing.Point(76, 34)
        Me.DGVTimer.Name = "DGVTimer"
        Me.DGVTimer.ReadOnly = True
        Me.DGVTimer.RowHeadersVisible = False
        Me.DGVTimer.RowHeadersWidth = 5
        Me.DGVTimer.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGVTimer.RowTemplate.Height = 20
        Me.DGVTimer.Size = New System.Drawing.Size(161, 851)
        Me.DGVTimer.TabIndex = 0
        '
        'DGVVar
        '
        Me.DGVVar.AllowUserToAddRows = False
        Me.DGVVar.AllowUserToResizeColumns = False
        Me.DGVVar.AllowUserToResizeRows = False
        Me.DGVVar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DGVVar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVVar.ColumnHeadersVisible = False
        Me.DGVVar.Location = New System.Drawing.Point(240, 34)
        Me.DGVVar.Name = "DGVVar"
        Me.DGVVar.ReadOnly = True
        Me.DGVVar.RowHeadersVisible = False
        Me.DGVVar.RowHeadersWidth = 5
        Me.DGVVar.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGVVar.RowTemplate.Height = 20
        Me.DGVVar.Size = New System.Drawing.Size(77, 851)
        Me.DGVVar.TabIndex = 0
        '
        'DGVCounter
        '
        Me.DGVCounter.AllowUserToAddRows = False
        Me.DGVCounter.AllowUserToResizeColumns = False
        Me.DGVCounter.AllowUserToResizeRows = False
        Me.DGVCounter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DGVCounter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCounter.ColumnHeadersVisible = False
        Me.DGVCounter.Location = New System.Drawing.Point(320, 34)
        Me.DGVCounter.Name = "DGVCounter"
        Me.DGVCounter.ReadOnly = True
        Me.DGVCounter.RowHeadersVisible = False
        Me.DGVCounter.RowHeadersWidth = 5
        Me.DGVCounter.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGVCounter.RowTemplate.Height = 20
        Me.DGVCounter.Size = New System.Drawing.Size(98, 851)
        Me.DGVCounter.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lavender
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Flag"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(320, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 33)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Counter"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Lavender
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(76, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 33)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Timer"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Lavender
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(240, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 33)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Variable"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGVFlag
        '
        Me.DGVFlag.AllowUserToAddRows = False
        Me.DGVFlag.AllowUserToResizeColumns = False
        Me.DGVFlag.AllowUserToResizeRows = False
        Me.DGVFlag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DGVFlag.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVFlag.ColumnHeadersVisible = False
        Me.DGVFlag.Location = New System.Drawing.Point(3, 34)
        Me.DGVFlag.Name = "DGVFlag"
        Me.DGVFlag.ReadOnly = True
        Me.DGVFlag.RowHeadersVisible = False
        Me.DGVFlag.RowHeadersWidth = 5
        Me.DGVFlag.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGVFlag.RowTemplate.Height = 20
        Me.DGVFlag.Size = New System.Drawing.Size(70, 851)
        Me.DGVFlag.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Lavender
        Me.Label5.Location = New System.Drawing.Point(124, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 14)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "延时"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Lavender
        Me.Label6.Location = New System.Drawing.Point(171, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 14)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "输出"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frm_PLC_Monitor
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(420, 889)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DGVCounter)
        Me.Controls.Add(Me.DGVFlag)
        Me.Controls.Add(Me.DGVVar)
        Me.Controls.Add(Me.DGVTimer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(436, 2000)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Name = "Frm_PLC_Monitor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Frm_PLC_Monitor"
        Me.TopMost = True
        CType(Me.DGVTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVVar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGVTimer As System.Windows.Forms.DataGridView
    Friend WithEvents DGVVar As System.Windows.Forms.DataGridView
    Friend WithEvents DGVCounter As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DGVFlag As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
