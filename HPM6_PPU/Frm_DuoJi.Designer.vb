<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_DuoJi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_DuoJi))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CustBus6 = New Global.HPM6_PPU.CustBus()
        Me.CustBus5 = New Global.HPM6_PPU.CustBus()
        Me.CustBus4 = New Global.HPM6_PPU.CustBus()
        Me.CustBus3 = New Global.HPM6_PPU.CustBus()
        Me.CustBus2 = New Global.HPM6_PPU.CustBus()
        Me.CustBus1 = New Global.HPM6_PPU.CustBus()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Name = "Panel1"
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.CustBus6)
        Me.Panel2.Controls.Add(Me.CustBus5)
        Me.Panel2.Controls.Add(Me.CustBus4)
        Me.Panel2.Controls.Add(Me.CustBus3)
        Me.Panel2.Controls.Add(Me.CustBus2)
        Me.Panel2.Controls.Add(Me.CustBus1)
        Me.Panel2.Name = "Panel2"
        '
        'CustBus6
        '
        resources.ApplyResources(Me.CustBus6, "CustBus6")
        Me.CustBus6.Name = "CustBus6"
        '
        'CustBus5
        '
        resources.ApplyResources(Me.CustBus5, "CustBus5")
        Me.CustBus5.Name = "CustBus5"
        '
        'CustBus4
        '
        resources.ApplyResources(Me.CustBus4, "CustBus4")
        Me.CustBus4.Name = "CustBus4"
        '
        'CustBus3
        '
        resources.ApplyResources(Me.CustBus3, "CustBus3")
        Me.CustBus3.Name = "CustBus3"
        '
        'CustBus2
        '
        resources.ApplyResources(Me.CustBus2, "CustBus2")
        Me.CustBus2.Name = "CustBus2"
        '
        'CustBus1
        '
        resources.ApplyResources(Me.CustBus1, "CustBus1")
        Me.CustBus1.Name = "CustBus1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1500
        '
        'Frm_DuoJi
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_DuoJi"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CustBus6 As Global.HPM6_PPU.CustBus
    Friend WithEvents CustBus5 As Global.HPM6_PPU.CustBus
    Friend WithEvents CustBus4 As Global.HPM6_PPU.CustBus
    Friend WithEvents CustBus3 As Global.HPM6_PPU.CustBus
    Friend WithEvents CustBus2 As Global.HPM6_PPU.CustBus
    Friend WithEvents CustBus1 As Global.HPM6_PPU.CustBus
End Class
