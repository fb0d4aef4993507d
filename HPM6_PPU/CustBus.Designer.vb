<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustBus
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
    '可以使用 Windows 窗体设计器修改它。不要
    '使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustBus))
        Me.LineUp = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineDown = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineH = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line_Opened = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Oval2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Oval1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Line_Closed = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GDGL1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Fre1 = New System.Windows.Forms.Label
        Me.SysMode1 = New System.Windows.Forms.Label
        Me.Volt1 = New System.Windows.Forms.Label
        Me.StartMode1 = New System.Windows.Forms.Label
        Me.WG1 = New System.Windows.Forms.Label
        Me.YG1 = New System.Windows.Forms.Label
        Me.Alarm1 = New System.Windows.Forms.Label
        Me.ID1 = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GDGL2 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Fre2 = New System.Windows.Forms.Label
        Me.Alarm2 = New System.Windows.Forms.Label
        Me.SysMode2 = New System.Windows.Forms.Label
        Me.YG2 = New System.Windows.Forms.Label
        Me.Volt2 = New System.Windows.Forms.Label
        Me.WG2 = New System.Windows.Forms.Label
        Me.StartMode2 = New System.Windows.Forms.Label
        Me.ID2 = New System.Windows.Forms.Label
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GDGL3 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Fre3 = New System.Windows.Forms.Label
        Me.Alarm3 = New System.Windows.Forms.Label
        Me.SysMode3 = New System.Windows.Forms.Label
        Me.YG3 = New System.Windows.Forms.Label
        Me.Volt3 = New System.Windows.Forms.Label
        Me.WG3 = New System.Windows.Forms.Label
        Me.StartMode3 = New System.Windows.Forms.Label
        Me.ID3 = New System.Windows.Forms.Label
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GDGL4 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Fre4 = New System.Windows.Forms.Label
        Me.Alarm4 = New System.Windows.Forms.Label
        Me.SysMode4 = New System.Windows.Forms.Label
        Me.YG4 = New System.Windows.Forms.Label
        Me.Volt4 = New System.Windows.Forms.Label
        Me.WG4 = New System.Windows.Forms.Label
        Me.StartMode4 = New System.Windows.Forms.Label
        Me.ID4 = New System.Windows.Forms.Label
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.GDGL5 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Fre5 = New System.Windows.Forms.Label
        Me.Alarm5 = New System.Windows.Forms.Label
        Me.SysMode5 = New System.Windows.Forms.Label
        Me.YG5 = New System.Windows.Forms.Label
        Me.Volt5 = New System.Windows.Forms.Label
        Me.WG5 = New System.Windows.Forms.Label
        Me.StartMode5 = New System.Windows.Forms.Label
        Me.ID5 = New System.Windows.Forms.Label
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape9 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape10 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.GDGL6 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Fre6 = New System.Windows.Forms.Label
        Me.Alarm6 = New System.Windows.Forms.Label
        Me.SysMode6 = New System.Windows.Forms.Label
        Me.YG6 = New System.Windows.Forms.Label
        Me.Volt6 = New System.Windows.Forms.Label
        Me.WG6 = New System.Windows.Forms.Label
        Me.StartMode6 = New System.Windows.Forms.Label
        Me.ID6 = New System.Windows.Forms.Label
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape11 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape12 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.ShapeContainer9 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'LineUp
        '
        resources.ApplyResources(Me.LineUp, "LineUp")
        Me.LineUp.Name = "LineUp"
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineDown, Me.LineH, Me.Line_Opened, Me.Oval2, Me.Oval1, Me.Line_Closed, Me.LineUp})
        Me.ShapeContainer1.TabStop = False
        '
        'LineDown
        '
        resources.ApplyResources(Me.LineDown, "LineDown")
        Me.LineDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineDown.Name = "LineDown"
        '
        'LineH
        '
        resources.ApplyResources(Me.LineH, "LineH")
        Me.LineH.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineH.Name = "LineH"
        '
        'Line_Opened
        '
        resources.ApplyResources(Me.Line_Opened, "Line_Opened")
        Me.Line_Opened.Cursor = System.Windows.Forms.Cursors.Default
        Me.Line_Opened.Name = "Line_Opened"
        '
        'Oval2
        '
        Me.Oval2.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.Oval2, "Oval2")
        Me.Oval2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Oval2.Name = "Oval2"
        '
        'Oval1
        '
        Me.Oval1.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.Oval1, "Oval1")
        Me.Oval1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Oval1.Name = "Oval1"
        '
        'Line_Closed
        '
        resources.ApplyResources(Me.Line_Closed, "Line_Closed")
        Me.Line_Closed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Line_Closed.Name = "Line_Closed"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GDGL1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Fre1)
        Me.Panel1.Controls.Add(Me.SysMode1)
        Me.Panel1.Controls.Add(Me.Volt1)
        Me.Panel1.Controls.Add(Me.StartMode1)
        Me.Panel1.Controls.Add(Me.WG1)
        Me.Panel1.Controls.Add(Me.YG1)
        Me.Panel1.Controls.Add(Me.Alarm1)
        Me.Panel1.Controls.Add(Me.ID1)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'GDGL1
        '
        resources.ApplyResources(Me.GDGL1, "GDGL1")
        Me.GDGL1.Name = "GDGL1"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Fre1
        '
        resources.ApplyResources(Me.Fre1, "Fre1")
        Me.Fre1.Name = "Fre1"
        '
        'SysMode1
        '
        resources.ApplyResources(Me.SysMode1, "SysMode1")
        Me.SysMode1.Name = "SysMode1"
        '
        'Volt1
        '
        resources.ApplyResources(Me.Volt1, "Volt1")
        Me.Volt1.Name = "Volt1"
        '
        'StartMode1
        '
        resources.ApplyResources(Me.StartMode1, "StartMode1")
        Me.StartMode1.Name = "StartMode1"
        '
        'WG1
        '
        resources.ApplyResources(Me.WG1, "WG1")
        Me.WG1.Name = "WG1"
        '
        'YG1
        '
        resources.ApplyResources(Me.YG1, "YG1")
        Me.YG1.Name = "YG1"
        '
        'Alarm1
        '
        resources.ApplyResources(Me.Alarm1, "Alarm1")
        Me.Alarm1.Name = "Alarm1"
        '
        'ID1
        '
        resources.ApplyResources(Me.ID1, "ID1")
        Me.ID1.Name = "ID1"
        '
        'ShapeContainer2
        '
        resources.ApplyResources(Me.ShapeContainer2, "ShapeContainer2")
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.OvalShape1, Me.OvalShape2, Me.LineShape2, Me.LineShape3, Me.LineShape4, Me.RectangleShape1})
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape1
        '
        resources.ApplyResources(Me.LineShape1, "LineShape1")
        Me.LineShape1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape1.Name = "LineShape1"
        '
        'OvalShape1
        '
        Me.OvalShape1.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape1, "OvalShape1")
        Me.OvalShape1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape1.Name = "OvalShape1"
        '
        'OvalShape2
        '
        Me.OvalShape2.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape2, "OvalShape2")
        Me.OvalShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape2.Name = "OvalShape2"
        '
        'LineShape2
        '
        resources.ApplyResources(Me.LineShape2, "LineShape2")
        Me.LineShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape2.Name = "LineShape2"
        '
        'LineShape3
        '
        resources.ApplyResources(Me.LineShape3, "LineShape3")
        Me.LineShape3.Name = "LineShape3"
        '
        'LineShape4
        '
        resources.ApplyResources(Me.LineShape4, "LineShape4")
        Me.LineShape4.Name = "LineShape4"
        '
        'RectangleShape1
        '
        resources.ApplyResources(Me.RectangleShape1, "RectangleShape1")
        Me.RectangleShape1.Name = "RectangleShape1"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GDGL2)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.Fre2)
        Me.Panel2.Controls.Add(Me.Alarm2)
        Me.Panel2.Controls.Add(Me.SysMode2)
        Me.Panel2.Controls.Add(Me.YG2)
        Me.Panel2.Controls.Add(Me.Volt2)
        Me.Panel2.Controls.Add(Me.WG2)
        Me.Panel2.Controls.Add(Me.StartMode2)
        Me.Panel2.Controls.Add(Me.ID2)
        Me.Panel2.Controls.Add(Me.ShapeContainer3)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'GDGL2
        '
        resources.ApplyResources(Me.GDGL2, "GDGL2")
        Me.GDGL2.Name = "GDGL2"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'Fre2
        '
        resources.ApplyResources(Me.Fre2, "Fre2")
        Me.Fre2.Name = "Fre2"
        '
        'Alarm2
        '
        resources.ApplyResources(Me.Alarm2, "Alarm2")
        Me.Alarm2.Name = "Alarm2"
        '
        'SysMode2
        '
        resources.ApplyResources(Me.SysMode2, "SysMode2")
        Me.SysMode2.Name = "SysMode2"
        '
        'YG2
        '
        resources.ApplyResources(Me.YG2, "YG2")
        Me.YG2.Name = "YG2"
        '
        'Volt2
        '
        resources.ApplyResources(Me.Volt2, "Volt2")
        Me.Volt2.Name = "Volt2"
        '
        'WG2
        '
        resources.ApplyResources(Me.WG2, "WG2")
        Me.WG2.Name = "WG2"
        '
        'StartMode2
        '
        resources.ApplyResources(Me.StartMode2, "StartMode2")
        Me.StartMode2.Name = "StartMode2"
        '
        'ID2
        '
        resources.ApplyResources(Me.ID2, "ID2")
        Me.ID2.Name = "ID2"
        '
        'ShapeContainer3
        '
        resources.ApplyResources(Me.ShapeContainer3, "ShapeContainer3")
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape5, Me.OvalShape3, Me.OvalShape4, Me.LineShape6, Me.LineShape7, Me.LineShape8, Me.RectangleShape2})
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape5
        '
        resources.ApplyResources(Me.LineShape5, "LineShape5")
        Me.LineShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape5.Name = "LineShape1"
        '
        'OvalShape3
        '
        Me.OvalShape3.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape3, "OvalShape3")
        Me.OvalShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape3.Name = "OvalShape1"
        '
        'OvalShape4
        '
        Me.OvalShape4.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape4, "OvalShape4")
        Me.OvalShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape4.Name = "OvalShape2"
        '
        'LineShape6
        '
        resources.ApplyResources(Me.LineShape6, "LineShape6")
        Me.LineShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape6.Name = "LineShape2"
        '
        'LineShape7
        '
        resources.ApplyResources(Me.LineShape7, "LineShape7")
        Me.LineShape7.Name = "LineShape3"
        '
        'LineShape8
        '
        resources.ApplyResources(Me.LineShape8, "LineShape8")
        Me.LineShape8.Name = "LineShape4"
        '
        'RectangleShape2
        '
        resources.ApplyResources(Me.RectangleShape2, "RectangleShape2")
        Me.RectangleShape2.Name = "RectangleShape1"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GDGL3)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Controls.Add(Me.Fre3)
        Me.Panel3.Controls.Add(Me.Alarm3)
        Me.Panel3.Controls.Add(Me.SysMode3)
        Me.Panel3.Controls.Add(Me.YG3)
        Me.Panel3.Controls.Add(Me.Volt3)
        Me.Panel3.Controls.Add(Me.WG3)
        Me.Panel3.Controls.Add(Me.StartMode3)
        Me.Panel3.Controls.Add(Me.ID3)
        Me.Panel3.Controls.Add(Me.ShapeContainer4)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'GDGL3
        '
        resources.ApplyResources(Me.GDGL3, "GDGL3")
        Me.GDGL3.Name = "GDGL3"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox3.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'Fre3
        '
        resources.ApplyResources(Me.Fre3, "Fre3")
        Me.Fre3.Name = "Fre3"
        '
        'Alarm3
        '
        resources.ApplyResources(Me.Alarm3, "Alarm3")
        Me.Alarm3.Name = "Alarm3"
        '
        'SysMode3
        '
        resources.ApplyResources(Me.SysMode3, "SysMode3")
        Me.SysMode3.Name = "SysMode3"
        '
        'YG3
        '
        resources.ApplyResources(Me.YG3, "YG3")
        Me.YG3.Name = "YG3"
        '
        'Volt3
        '
        resources.ApplyResources(Me.Volt3, "Volt3")
        Me.Volt3.Name = "Volt3"
        '
        'WG3
        '
        resources.ApplyResources(Me.WG3, "WG3")
        Me.WG3.Name = "WG3"
        '
        'StartMode3
        '
        resources.ApplyResources(Me.StartMode3, "StartMode3")
        Me.StartMode3.Name = "StartMode3"
        '
        'ID3
        '
        resources.ApplyResources(Me.ID3, "ID3")
        Me.ID3.Name = "ID3"
        '
        'ShapeContainer4
        '
        resources.ApplyResources(Me.ShapeContainer4, "ShapeContainer4")
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape9, Me.OvalShape5, Me.OvalShape6, Me.LineShape10, Me.LineShape11, Me.LineShape12, Me.RectangleShape3})
        Me.ShapeContainer4.TabStop = False
        '
        'LineShape9
        '
        resources.ApplyResources(Me.LineShape9, "LineShape9")
        Me.LineShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape9.Name = "LineShape1"
        '
        'OvalShape5
        '
        Me.OvalShape5.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape5, "OvalShape5")
        Me.OvalShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape5.Name = "OvalShape1"
        '
        'OvalShape6
        '
        Me.OvalShape6.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape6, "OvalShape6")
        Me.OvalShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape6.Name = "OvalShape2"
        '
        'LineShape10
        '
        resources.ApplyResources(Me.LineShape10, "LineShape10")
        Me.LineShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape10.Name = "LineShape2"
        '
        'LineShape11
        '
        resources.ApplyResources(Me.LineShape11, "LineShape11")
        Me.LineShape11.Name = "LineShape3"
        '
        'LineShape12
        '
        resources.ApplyResources(Me.LineShape12, "LineShape12")
        Me.LineShape12.Name = "LineShape4"
        '
        'RectangleShape3
        '
        resources.ApplyResources(Me.RectangleShape3, "RectangleShape3")
        Me.RectangleShape3.Name = "RectangleShape1"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.GDGL4)
        Me.Panel4.Controls.Add(Me.PictureBox4)
        Me.Panel4.Controls.Add(Me.Fre4)
        Me.Panel4.Controls.Add(Me.Alarm4)
        Me.Panel4.Controls.Add(Me.SysMode4)
        Me.Panel4.Controls.Add(Me.YG4)
        Me.Panel4.Controls.Add(Me.Volt4)
        Me.Panel4.Controls.Add(Me.WG4)
        Me.Panel4.Controls.Add(Me.StartMode4)
        Me.Panel4.Controls.Add(Me.ID4)
        Me.Panel4.Controls.Add(Me.ShapeContainer5)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'GDGL4
        '
        resources.ApplyResources(Me.GDGL4, "GDGL4")
        Me.GDGL4.Name = "GDGL4"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox4.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'Fre4
        '
        resources.ApplyResources(Me.Fre4, "Fre4")
        Me.Fre4.Name = "Fre4"
        '
        'Alarm4
        '
        resources.ApplyResources(Me.Alarm4, "Alarm4")
        Me.Alarm4.Name = "Alarm4"
        '
        'SysMode4
        '
        resources.ApplyResources(Me.SysMode4, "SysMode4")
        Me.SysMode4.Name = "SysMode4"
        '
        'YG4
        '
        resources.ApplyResources(Me.YG4, "YG4")
        Me.YG4.Name = "YG4"
        '
        'Volt4
        '
        resources.ApplyResources(Me.Volt4, "Volt4")
        Me.Volt4.Name = "Volt4"
        '
        'WG4
        '
        resources.ApplyResources(Me.WG4, "WG4")
        Me.WG4.Name = "WG4"
        '
        'StartMode4
        '
        resources.ApplyResources(Me.StartMode4, "StartMode4")
        Me.StartMode4.Name = "StartMode4"
        '
        'ID4
        '
        resources.ApplyResources(Me.ID4, "ID4")
        Me.ID4.Name = "ID4"
        '
        'ShapeContainer5
        '
        resources.ApplyResources(Me.ShapeContainer5, "ShapeContainer5")
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape13, Me.OvalShape7, Me.OvalShape8, Me.LineShape14, Me.LineShape15, Me.LineShape16, Me.RectangleShape4})
        Me.ShapeContainer5.TabStop = False
        '
        'LineShape13
        '
        resources.ApplyResources(Me.LineShape13, "LineShape13")
        Me.LineShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape13.Name = "LineShape1"
        '
        'OvalShape7
        '
        Me.OvalShape7.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape7, "OvalShape7")
        Me.OvalShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape7.Name = "OvalShape1"
        '
        'OvalShape8
        '
        Me.OvalShape8.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape8, "OvalShape8")
        Me.OvalShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape8.Name = "OvalShape2"
        '
        'LineShape14
        '
        resources.ApplyResources(Me.LineShape14, "LineShape14")
        Me.LineShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape14.Name = "LineShape2"
        '
        'LineShape15
        '
        resources.ApplyResources(Me.LineShape15, "LineShape15")
        Me.LineShape15.Name = "LineShape3"
        '
        'LineShape16
        '
        resources.ApplyResources(Me.LineShape16, "LineShape16")
        Me.LineShape16.Name = "LineShape4"
        '
        'RectangleShape4
        '
        resources.ApplyResources(Me.RectangleShape4, "RectangleShape4")
        Me.RectangleShape4.Name = "RectangleShape1"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.GDGL5)
        Me.Panel5.Controls.Add(Me.PictureBox5)
        Me.Panel5.Controls.Add(Me.Fre5)
        Me.Panel5.Controls.Add(Me.Alarm5)
        Me.Panel5.Controls.Add(Me.SysMode5)
        Me.Panel5.Controls.Add(Me.YG5)
        Me.Panel5.Controls.Add(Me.Volt5)
        Me.Panel5.Controls.Add(Me.WG5)
        Me.Panel5.Controls.Add(Me.StartMode5)
        Me.Panel5.Controls.Add(Me.ID5)
        Me.Panel5.Controls.Add(Me.ShapeContainer6)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'GDGL5
        '
        resources.ApplyResources(Me.GDGL5, "GDGL5")
        Me.GDGL5.Name = "GDGL5"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'Fre5
        '
        resources.ApplyResources(Me.Fre5, "Fre5")
        Me.Fre5.Name = "Fre5"
        '
        'Alarm5
        '
        resources.ApplyResources(Me.Alarm5, "Alarm5")
        Me.Alarm5.Name = "Alarm5"
        '
        'SysMode5
        '
        resources.ApplyResources(Me.SysMode5, "SysMode5")
        Me.SysMode5.Name = "SysMode5"
        '
        'YG5
        '
        resources.ApplyResources(Me.YG5, "YG5")
        Me.YG5.Name = "YG5"
        '
        'Volt5
        '
        resources.ApplyResources(Me.Volt5, "Volt5")
        Me.Volt5.Name = "Volt5"
        '
        'WG5
        '
        resources.ApplyResources(Me.WG5, "WG5")
        Me.WG5.Name = "WG5"
        '
        'StartMode5
        '
        resources.ApplyResources(Me.StartMode5, "StartMode5")
        Me.StartMode5.Name = "StartMode5"
        '
        'ID5
        '
        resources.ApplyResources(Me.ID5, "ID5")
        Me.ID5.Name = "ID5"
        '
        'ShapeContainer6
        '
        resources.ApplyResources(Me.ShapeContainer6, "ShapeContainer6")
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape17, Me.OvalShape9, Me.OvalShape10, Me.LineShape18, Me.LineShape19, Me.LineShape20, Me.RectangleShape5})
        Me.ShapeContainer6.TabStop = False
        '
        'LineShape17
        '
        resources.ApplyResources(Me.LineShape17, "LineShape17")
        Me.LineShape17.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape17.Name = "LineShape1"
        '
        'OvalShape9
        '
        Me.OvalShape9.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape9, "OvalShape9")
        Me.OvalShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape9.Name = "OvalShape1"
        '
        'OvalShape10
        '
        Me.OvalShape10.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape10, "OvalShape10")
        Me.OvalShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape10.Name = "OvalShape2"
        '
        'LineShape18
        '
        resources.ApplyResources(Me.LineShape18, "LineShape18")
        Me.LineShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape18.Name = "LineShape2"
        '
        'LineShape19
        '
        resources.ApplyResources(Me.LineShape19, "LineShape19")
        Me.LineShape19.Name = "LineShape3"
        '
        'LineShape20
        '
        resources.ApplyResources(Me.LineShape20, "LineShape20")
        Me.LineShape20.Name = "LineShape4"
        '
        'RectangleShape5
        '
        resources.ApplyResources(Me.RectangleShape5, "RectangleShape5")
        Me.RectangleShape5.Name = "RectangleShape1"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.GDGL6)
        Me.Panel6.Controls.Add(Me.PictureBox6)
        Me.Panel6.Controls.Add(Me.Fre6)
        Me.Panel6.Controls.Add(Me.Alarm6)
        Me.Panel6.Controls.Add(Me.SysMode6)
        Me.Panel6.Controls.Add(Me.YG6)
        Me.Panel6.Controls.Add(Me.Volt6)
        Me.Panel6.Controls.Add(Me.WG6)
        Me.Panel6.Controls.Add(Me.StartMode6)
        Me.Panel6.Controls.Add(Me.ID6)
        Me.Panel6.Controls.Add(Me.ShapeContainer7)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'GDGL6
        '
        resources.ApplyResources(Me.GDGL6, "GDGL6")
        Me.GDGL6.Name = "GDGL6"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox6.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'Fre6
        '
        resources.ApplyResources(Me.Fre6, "Fre6")
        Me.Fre6.Name = "Fre6"
        '
        'Alarm6
        '
        resources.ApplyResources(Me.Alarm6, "Alarm6")
        Me.Alarm6.Name = "Alarm6"
        '
        'SysMode6
        '
        resources.ApplyResources(Me.SysMode6, "SysMode6")
        Me.SysMode6.Name = "SysMode6"
        '
        'YG6
        '
        resources.ApplyResources(Me.YG6, "YG6")
        Me.YG6.Name = "YG6"
        '
        'Volt6
        '
        resources.ApplyResources(Me.Volt6, "Volt6")
        Me.Volt6.Name = "Volt6"
        '
        'WG6
        '
        resources.ApplyResources(Me.WG6, "WG6")
        Me.WG6.Name = "WG6"
        '
        'StartMode6
        '
        resources.ApplyResources(Me.StartMode6, "StartMode6")
        Me.StartMode6.Name = "StartMode6"
        '
        'ID6
        '
        resources.ApplyResources(Me.ID6, "ID6")
        Me.ID6.Name = "ID6"
        '
        'ShapeContainer7
        '
        resources.ApplyResources(Me.ShapeContainer7, "ShapeContainer7")
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape21, Me.OvalShape11, Me.OvalShape12, Me.LineShape22, Me.LineShape23, Me.LineShape24, Me.RectangleShape6})
        Me.ShapeContainer7.TabStop = False
        '
        'LineShape21
        '
        resources.ApplyResources(Me.LineShape21, "LineShape21")
        Me.LineShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape21.Name = "LineShape1"
        '
        'OvalShape11
        '
        Me.OvalShape11.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape11, "OvalShape11")
        Me.OvalShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape11.Name = "OvalShape1"
        '
        'OvalShape12
        '
        Me.OvalShape12.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.OvalShape12, "OvalShape12")
        Me.OvalShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.OvalShape12.Name = "OvalShape2"
        '
        'LineShape22
        '
        resources.ApplyResources(Me.LineShape22, "LineShape22")
        Me.LineShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape22.Name = "LineShape2"
        '
        'LineShape23
        '
        resources.ApplyResources(Me.LineShape23, "LineShape23")
        Me.LineShape23.Name = "LineShape3"
        '
        'LineShape24
        '
        resources.ApplyResources(Me.LineShape24, "LineShape24")
        Me.LineShape24.Name = "LineShape4"
        '
        'RectangleShape6
        '
        resources.ApplyResources(Me.RectangleShape6, "RectangleShape6")
        Me.RectangleShape6.Name = "RectangleShape1"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.ShapeContainer8)
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
        '
        'ShapeContainer8
        '
        resources.ApplyResources(Me.ShapeContainer8, "ShapeContainer8")
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Name = "Panel8"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.downNew
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.upNew
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'ShapeContainer9
        '
        resources.ApplyResources(Me.ShapeContainer9, "ShapeContainer9")
        Me.ShapeContainer9.Name = "ShapeContainer8"
        Me.ShapeContainer9.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7})
        Me.ShapeContainer9.TabStop = False
        '
        'RectangleShape7
        '
        resources.ApplyResources(Me.RectangleShape7, "RectangleShape7")
        Me.RectangleShape7.Name = "RectangleShape7"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label2)
        Me.Panel9.Controls.Add(Me.ShapeContainer9)
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Name = "Panel9"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'CustBus
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "CustBus"
        resources.ApplyResources(Me, "$this")
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents LineUp As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Line_Opened As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents Oval2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents Oval1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents Line_Closed As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineH As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineDown As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents OvalShape4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Private WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents OvalShape5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents OvalShape6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Private WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents OvalShape7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents OvalShape8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Private WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents OvalShape9 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents OvalShape10 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Private WithEvents LineShape21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents OvalShape11 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents OvalShape12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents LineShape22 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape23 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape24 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Alarm1 As System.Windows.Forms.Label
    Friend WithEvents ID1 As System.Windows.Forms.Label
    Friend WithEvents ID2 As System.Windows.Forms.Label
    Friend WithEvents ID3 As System.Windows.Forms.Label
    Friend WithEvents ID4 As System.Windows.Forms.Label
    Friend WithEvents ID5 As System.Windows.Forms.Label
    Friend WithEvents ID6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents ShapeContainer6 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents ShapeContainer7 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents ShapeContainer8 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Fre1 As System.Windows.Forms.Label
    Friend WithEvents SysMode1 As System.Windows.Forms.Label
    Friend WithEvents Volt1 As System.Windows.Forms.Label
    Friend WithEvents StartMode1 As System.Windows.Forms.Label
    Friend WithEvents WG1 As System.Windows.Forms.Label
    Friend WithEvents YG1 As System.Windows.Forms.Label
    Friend WithEvents Fre2 As System.Windows.Forms.Label
    Friend WithEvents Alarm2 As System.Windows.Forms.Label
    Friend WithEvents SysMode2 As System.Windows.Forms.Label
    Friend WithEvents YG2 As System.Windows.Forms.Label
    Friend WithEvents Volt2 As System.Windows.Forms.Label
    Friend WithEvents WG2 As System.Windows.Forms.Label
    Friend WithEvents StartMode2 As System.Windows.Forms.Label
    Friend WithEvents Fre3 As System.Windows.Forms.Label
    Friend WithEvents Alarm3 As System.Windows.Forms.Label
    Friend WithEvents SysMode3 As System.Windows.Forms.Label
    Friend WithEvents YG3 As System.Windows.Forms.Label
    Friend WithEvents Volt3 As System.Windows.Forms.Label
    Friend WithEvents WG3 As System.Windows.Forms.Label
    Friend WithEvents StartMode3 As System.Windows.Forms.Label
    Friend WithEvents Fre4 As System.Windows.Forms.Label
    Friend WithEvents Alarm4 As System.Windows.Forms.Label
    Friend WithEvents SysMode4 As System.Windows.Forms.Label
    Friend WithEvents YG4 As System.Windows.Forms.Label
    Friend WithEvents Volt4 As System.Windows.Forms.Label
    Friend WithEvents WG4 As System.Windows.Forms.Label
    Friend WithEvents StartMode4 As System.Windows.Forms.Label
    Friend WithEvents Fre5 As System.Windows.Forms.Label
    Friend WithEvents Alarm5 As System.Windows.Forms.Label
    Friend WithEvents SysMode5 As System.Windows.Forms.Label
    Friend WithEvents YG5 As System.Windows.Forms.Label
    Friend WithEvents Volt5 As System.Windows.Forms.Label
    Friend WithEvents WG5 As System.Windows.Forms.Label
    Friend WithEvents StartMode5 As System.Windows.Forms.Label
    Friend WithEvents Fre6 As System.Windows.Forms.Label
    Friend WithEvents Alarm6 As System.Windows.Forms.Label
    Friend WithEvents SysMode6 As System.Windows.Forms.Label
    Friend WithEvents YG6 As System.Windows.Forms.Label
    Friend WithEvents Volt6 As System.Windows.Forms.Label
    Friend WithEvents WG6 As System.Windows.Forms.Label
    Friend WithEvents StartMode6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents GDGL1 As System.Windows.Forms.Label
    Friend WithEvents GDGL2 As System.Windows.Forms.Label
    Friend WithEvents GDGL3 As System.Windows.Forms.Label
    Friend WithEvents GDGL4 As System.Windows.Forms.Label
    Friend WithEvents GDGL5 As System.Windows.Forms.Label
    Friend WithEvents GDGL6 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Private WithEvents ShapeContainer9 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
