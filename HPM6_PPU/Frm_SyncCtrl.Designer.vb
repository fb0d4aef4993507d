<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_SyncCtrl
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_SyncCtrl))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.MyConAdjust25 = New UserControl.MyConAdjust
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.MyConAdjust16 = New UserControl.MyConAdjust
        Me.MyConAdjust17 = New UserControl.MyConAdjust
        Me.MyConAdjust18 = New UserControl.MyConAdjust
        Me.MyConAdjust19 = New UserControl.MyConAdjust
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.MyConAdjust20 = New UserControl.MyConAdjust
        Me.MyConAdjust21 = New UserControl.MyConAdjust
        Me.MyConAdjust22 = New UserControl.MyConAdjust
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.MyConAdjust12 = New UserControl.MyConAdjust
        Me.MyConAdjust13 = New UserControl.MyConAdjust
        Me.MyConAdjust14 = New UserControl.MyConAdjust
        Me.MyConAdjust15 = New UserControl.MyConAdjust
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.MyConAdjust9 = New UserControl.MyConAdjust
        Me.MyConAdjust10 = New UserControl.MyConAdjust
        Me.MyConAdjust11 = New UserControl.MyConAdjust
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.MyConAdjust8 = New UserControl.MyConAdjust
        Me.MyConAdjust7 = New UserControl.MyConAdjust
        Me.MyConAdjust6 = New UserControl.MyConAdjust
        Me.MyConAdjust5 = New UserControl.MyConAdjust
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.MyConAdjust4 = New UserControl.MyConAdjust
        Me.MyConAdjust3 = New UserControl.MyConAdjust
        Me.MyConAdjust2 = New UserControl.MyConAdjust
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.MyConAdjust1 = New UserControl.MyConAdjust
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Panel13.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'Panel13
        '
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Controls.Add(Me.Panel1)
        Me.Panel13.Controls.Add(Me.Panel2)
        Me.Panel13.Name = "Panel13"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Controls.Add(Me.GroupBox10)
        Me.GroupBox8.Controls.Add(Me.GroupBox11)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'GroupBox9
        '
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Controls.Add(Me.Panel10)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Panel10
        '
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Controls.Add(Me.MyConAdjust25)
        Me.Panel10.Name = "Panel10"
        '
        'MyConAdjust25
        '
        resources.ApplyResources(Me.MyConAdjust25, "MyConAdjust25")
        Me.MyConAdjust25.CBtnText = "写入"
        Me.MyConAdjust25.CName = "稳定时间"
        Me.MyConAdjust25.CNTScale = 10
        Me.MyConAdjust25.CNumIncrement = 0.1
        Me.MyConAdjust25.CNumMax = 20
        Me.MyConAdjust25.CNumMin = 0
        Me.MyConAdjust25.CNumPoint = 1
        Me.MyConAdjust25.CNumRightMove = CType(20, Long)
        Me.MyConAdjust25.CRange = "(0.0-20.0)s"
        Me.MyConAdjust25.CRangeRightMove = 0
        Me.MyConAdjust25.CShow = "0"
        Me.MyConAdjust25.CTrackMax = 200
        Me.MyConAdjust25.CTrackMin = 0
        Me.MyConAdjust25.CTrackValue = 0
        Me.MyConAdjust25.CUnit = "s"
        Me.MyConAdjust25.CView = "CView"
        Me.MyConAdjust25.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust25.Name = "MyConAdjust25"
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Controls.Add(Me.Panel8)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Controls.Add(Me.MyConAdjust16)
        Me.Panel8.Controls.Add(Me.MyConAdjust17)
        Me.Panel8.Controls.Add(Me.MyConAdjust18)
        Me.Panel8.Controls.Add(Me.MyConAdjust19)
        Me.Panel8.Name = "Panel8"
        '
        'MyConAdjust16
        '
        resources.ApplyResources(Me.MyConAdjust16, "MyConAdjust16")
        Me.MyConAdjust16.CBtnText = "写入"
        Me.MyConAdjust16.CName = "不工作区"
        Me.MyConAdjust16.CNTScale = 10
        Me.MyConAdjust16.CNumIncrement = 0.1
        Me.MyConAdjust16.CNumMax = 10
        Me.MyConAdjust16.CNumMin = 0
        Me.MyConAdjust16.CNumPoint = 1
        Me.MyConAdjust16.CNumRightMove = CType(20, Long)
        Me.MyConAdjust16.CRange = "(0-10.0)%"
        Me.MyConAdjust16.CRangeRightMove = 0
        Me.MyConAdjust16.CShow = "0"
        Me.MyConAdjust16.CTrackMax = 100
        Me.MyConAdjust16.CTrackMin = 0
        Me.MyConAdjust16.CTrackValue = 0
        Me.MyConAdjust16.CUnit = "%"
        Me.MyConAdjust16.CView = "CView"
        Me.MyConAdjust16.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust16.Name = "MyConAdjust16"
        '
        'MyConAdjust17
        '
        resources.ApplyResources(Me.MyConAdjust17, "MyConAdjust17")
        Me.MyConAdjust17.CBtnText = "写入"
        Me.MyConAdjust17.CName = "增益"
        Me.MyConAdjust17.CNTScale = 1
        Me.MyConAdjust17.CNumIncrement = 1
        Me.MyConAdjust17.CNumMax = 30000
        Me.MyConAdjust17.CNumMin = 0
        Me.MyConAdjust17.CNumPoint = 0
        Me.MyConAdjust17.CNumRightMove = CType(20, Long)
        Me.MyConAdjust17.CRange = "(0-30000) %"
        Me.MyConAdjust17.CRangeRightMove = 0
        Me.MyConAdjust17.CShow = "0"
        Me.MyConAdjust17.CTrackMax = 30000
        Me.MyConAdjust17.CTrackMin = 0
        Me.MyConAdjust17.CTrackValue = 0
        Me.MyConAdjust17.CUnit = "%"
        Me.MyConAdjust17.CView = "CView"
        Me.MyConAdjust17.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust17.Name = "MyConAdjust17"
        '
        'MyConAdjust18
        '
        resources.ApplyResources(Me.MyConAdjust18, "MyConAdjust18")
        Me.MyConAdjust18.CBtnText = "写入"
        Me.MyConAdjust18.CName = "最小脉冲"
        Me.MyConAdjust18.CNTScale = 1
        Me.MyConAdjust18.CNumIncrement = 1
        Me.MyConAdjust18.CNumMax = 1600
        Me.MyConAdjust18.CNumMin = 10
        Me.MyConAdjust18.CNumPoint = 0
        Me.MyConAdjust18.CNumRightMove = CType(20, Long)
        Me.MyConAdjust18.CRange = "(10-1600)ms"
        Me.MyConAdjust18.CRangeRightMove = 0
        Me.MyConAdjust18.CShow = "0"
        Me.MyConAdjust18.CTrackMax = 1600
        Me.MyConAdjust18.CTrackMin = 10
        Me.MyConAdjust18.CTrackValue = 10
        Me.MyConAdjust18.CUnit = "ms"
        Me.MyConAdjust18.CView = "CView"
        Me.MyConAdjust18.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust18.Name = "MyConAdjust18"
        '
        'MyConAdjust19
        '
        resources.ApplyResources(Me.MyConAdjust19, "MyConAdjust19")
        Me.MyConAdjust19.CBtnText = "写入"
        Me.MyConAdjust19.CName = "调节周期"
        Me.MyConAdjust19.CNTScale = 1
        Me.MyConAdjust19.CNumIncrement = 1
        Me.MyConAdjust19.CNumMax = 10000
        Me.MyConAdjust19.CNumMin = 100
        Me.MyConAdjust19.CNumPoint = 0
        Me.MyConAdjust19.CNumRightMove = CType(20, Long)
        Me.MyConAdjust19.CRange = "(100-10000)ms"
        Me.MyConAdjust19.CRangeRightMove = 0
        Me.MyConAdjust19.CShow = "0"
        Me.MyConAdjust19.CTrackMax = 10000
        Me.MyConAdjust19.CTrackMin = 100
        Me.MyConAdjust19.CTrackValue = 100
        Me.MyConAdjust19.CUnit = "ms"
        Me.MyConAdjust19.CView = "CView"
        Me.MyConAdjust19.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust19.Name = "MyConAdjust19"
        '
        'GroupBox11
        '
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Controls.Add(Me.Panel9)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'Panel9
        '
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Controls.Add(Me.MyConAdjust20)
        Me.Panel9.Controls.Add(Me.MyConAdjust21)
        Me.Panel9.Controls.Add(Me.MyConAdjust22)
        Me.Panel9.Name = "Panel9"
        '
        'MyConAdjust20
        '
        resources.ApplyResources(Me.MyConAdjust20, "MyConAdjust20")
        Me.MyConAdjust20.CBtnText = "写入"
        Me.MyConAdjust20.CName = "变化率"
        Me.MyConAdjust20.CNTScale = 1
        Me.MyConAdjust20.CNumIncrement = 1
        Me.MyConAdjust20.CNumMax = 2000
        Me.MyConAdjust20.CNumMin = 0
        Me.MyConAdjust20.CNumPoint = 0
        Me.MyConAdjust20.CNumRightMove = CType(20, Long)
        Me.MyConAdjust20.CRange = "(0-2000) %"
        Me.MyConAdjust20.CRangeRightMove = 0
        Me.MyConAdjust20.CShow = "0"
        Me.MyConAdjust20.CTrackMax = 2000
        Me.MyConAdjust20.CTrackMin = 0
        Me.MyConAdjust20.CTrackValue = 0
        Me.MyConAdjust20.CUnit = "%"
        Me.MyConAdjust20.CView = "CView"
        Me.MyConAdjust20.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust20.Name = "MyConAdjust20"
        '
        'MyConAdjust21
        '
        resources.ApplyResources(Me.MyConAdjust21, "MyConAdjust21")
        Me.MyConAdjust21.CBtnText = "写入"
        Me.MyConAdjust21.CName = "稳定度"
        Me.MyConAdjust21.CNTScale = 1
        Me.MyConAdjust21.CNumIncrement = 1
        Me.MyConAdjust21.CNumMax = 2000
        Me.MyConAdjust21.CNumMin = 0
        Me.MyConAdjust21.CNumPoint = 0
        Me.MyConAdjust21.CNumRightMove = CType(20, Long)
        Me.MyConAdjust21.CRange = "(0-2000) %"
        Me.MyConAdjust21.CRangeRightMove = 0
        Me.MyConAdjust21.CShow = "0"
        Me.MyConAdjust21.CTrackMax = 2000
        Me.MyConAdjust21.CTrackMin = 0
        Me.MyConAdjust21.CTrackValue = 0
        Me.MyConAdjust21.CUnit = "%"
        Me.MyConAdjust21.CView = "CView"
        Me.MyConAdjust21.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust21.Name = "MyConAdjust21"
        '
        'MyConAdjust22
        '
        resources.ApplyResources(Me.MyConAdjust22, "MyConAdjust22")
        Me.MyConAdjust22.CBtnText = "写入"
        Me.MyConAdjust22.CName = "增益"
        Me.MyConAdjust22.CNTScale = 1
        Me.MyConAdjust22.CNumIncrement = 1
        Me.MyConAdjust22.CNumMax = 2000
        Me.MyConAdjust22.CNumMin = 0
        Me.MyConAdjust22.CNumPoint = 0
        Me.MyConAdjust22.CNumRightMove = CType(20, Long)
        Me.MyConAdjust22.CRange = "(0-2000) %"
        Me.MyConAdjust22.CRangeRightMove = 0
        Me.MyConAdjust22.CShow = "0"
        Me.MyConAdjust22.CTrackMax = 2000
        Me.MyConAdjust22.CTrackMin = 0
        Me.MyConAdjust22.CTrackValue = 0
        Me.MyConAdjust22.CUnit = "%"
        Me.MyConAdjust22.CView = "CView"
        Me.MyConAdjust22.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust22.Name = "MyConAdjust22"
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.Panel6)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Panel6
        '
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Controls.Add(Me.MyConAdjust12)
        Me.Panel6.Controls.Add(Me.MyConAdjust13)
        Me.Panel6.Controls.Add(Me.MyConAdjust14)
        Me.Panel6.Controls.Add(Me.MyConAdjust15)
        Me.Panel6.Name = "Panel6"
        '
        'MyConAdjust12
        '
        resources.ApplyResources(Me.MyConAdjust12, "MyConAdjust12")
        Me.MyConAdjust12.CBtnText = "写入"
        Me.MyConAdjust12.CName = "不工作区"
        Me.MyConAdjust12.CNTScale = 10
        Me.MyConAdjust12.CNumIncrement = 0.1
        Me.MyConAdjust12.CNumMax = 10
        Me.MyConAdjust12.CNumMin = 0
        Me.MyConAdjust12.CNumPoint = 1
        Me.MyConAdjust12.CNumRightMove = CType(20, Long)
        Me.MyConAdjust12.CRange = "(0-10.0)%"
        Me.MyConAdjust12.CRangeRightMove = 0
        Me.MyConAdjust12.CShow = "0"
        Me.MyConAdjust12.CTrackMax = 100
        Me.MyConAdjust12.CTrackMin = 0
        Me.MyConAdjust12.CTrackValue = 0
        Me.MyConAdjust12.CUnit = "%"
        Me.MyConAdjust12.CView = "CView"
        Me.MyConAdjust12.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust12.Name = "MyConAdjust12"
        '
        'MyConAdjust13
        '
        resources.ApplyResources(Me.MyConAdjust13, "MyConAdjust13")
        Me.MyConAdjust13.CBtnText = "写入"
        Me.MyConAdjust13.CName = "增益"
        Me.MyConAdjust13.CNTScale = 1
        Me.MyConAdjust13.CNumIncrement = 1
        Me.MyConAdjust13.CNumMax = 30000
        Me.MyConAdjust13.CNumMin = 0
        Me.MyConAdjust13.CNumPoint = 0
        Me.MyConAdjust13.CNumRightMove = CType(20, Long)
        Me.MyConAdjust13.CRange = "(0-30000) %"
        Me.MyConAdjust13.CRangeRightMove = 0
        Me.MyConAdjust13.CShow = "0"
        Me.MyConAdjust13.CTrackMax = 30000
        Me.MyConAdjust13.CTrackMin = 0
        Me.MyConAdjust13.CTrackValue = 0
        Me.MyConAdjust13.CUnit = "%"
        Me.MyConAdjust13.CView = "CView"
        Me.MyConAdjust13.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust13.Name = "MyConAdjust13"
        '
        'MyConAdjust14
        '
        resources.ApplyResources(Me.MyConAdjust14, "MyConAdjust14")
        Me.MyConAdjust14.CBtnText = "写入"
        Me.MyConAdjust14.CName = "最小脉冲"
        Me.MyConAdjust14.CNTScale = 1
        Me.MyConAdjust14.CNumIncrement = 1
        Me.MyConAdjust14.CNumMax = 1600
        Me.MyConAdjust14.CNumMin = 10
        Me.MyConAdjust14.CNumPoint = 0
        Me.MyConAdjust14.CNumRightMove = CType(20, Long)
        Me.MyConAdjust14.CRange = "(10-1600)ms"
        Me.MyConAdjust14.CRangeRightMove = 0
        Me.MyConAdjust14.CShow = "0"
        Me.MyConAdjust14.CTrackMax = 1600
        Me.MyConAdjust14.CTrackMin = 10
        Me.MyConAdjust14.CTrackValue = 10
        Me.MyConAdjust14.CUnit = "ms"
        Me.MyConAdjust14.CView = "CView"
        Me.MyConAdjust14.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust14.Name = "MyConAdjust14"
        '
        'MyConAdjust15
        '
        resources.ApplyResources(Me.MyConAdjust15, "MyConAdjust15")
        Me.MyConAdjust15.CBtnText = "写入"
        Me.MyConAdjust15.CName = "调节周期"
        Me.MyConAdjust15.CNTScale = 1
        Me.MyConAdjust15.CNumIncrement = 1
        Me.MyConAdjust15.CNumMax = 10000
        Me.MyConAdjust15.CNumMin = 100
        Me.MyConAdjust15.CNumPoint = 0
        Me.MyConAdjust15.CNumRightMove = CType(20, Long)
        Me.MyConAdjust15.CRange = "(100-10000)ms"
        Me.MyConAdjust15.CRangeRightMove = 5
        Me.MyConAdjust15.CShow = "0"
        Me.MyConAdjust15.CTrackMax = 10000
        Me.MyConAdjust15.CTrackMin = 100
        Me.MyConAdjust15.CTrackValue = 100
        Me.MyConAdjust15.CUnit = "ms"
        Me.MyConAdjust15.CView = "CView"
        Me.MyConAdjust15.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust15.Name = "MyConAdjust15"
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.Panel5)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.MyConAdjust9)
        Me.Panel5.Controls.Add(Me.MyConAdjust10)
        Me.Panel5.Controls.Add(Me.MyConAdjust11)
        Me.Panel5.Name = "Panel5"
        '
        'MyConAdjust9
        '
        resources.ApplyResources(Me.MyConAdjust9, "MyConAdjust9")
        Me.MyConAdjust9.CBtnText = "写入"
        Me.MyConAdjust9.CName = "变化率"
        Me.MyConAdjust9.CNTScale = 1
        Me.MyConAdjust9.CNumIncrement = 1
        Me.MyConAdjust9.CNumMax = 2000
        Me.MyConAdjust9.CNumMin = 0
        Me.MyConAdjust9.CNumPoint = 0
        Me.MyConAdjust9.CNumRightMove = CType(20, Long)
        Me.MyConAdjust9.CRange = "(0-2000) %"
        Me.MyConAdjust9.CRangeRightMove = 0
        Me.MyConAdjust9.CShow = "0"
        Me.MyConAdjust9.CTrackMax = 2000
        Me.MyConAdjust9.CTrackMin = 0
        Me.MyConAdjust9.CTrackValue = 0
        Me.MyConAdjust9.CUnit = "%"
        Me.MyConAdjust9.CView = "CView"
        Me.MyConAdjust9.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust9.Name = "MyConAdjust9"
        '
        'MyConAdjust10
        '
        resources.ApplyResources(Me.MyConAdjust10, "MyConAdjust10")
        Me.MyConAdjust10.CBtnText = "写入"
        Me.MyConAdjust10.CName = "稳定度"
        Me.MyConAdjust10.CNTScale = 1
        Me.MyConAdjust10.CNumIncrement = 1
        Me.MyConAdjust10.CNumMax = 2000
        Me.MyConAdjust10.CNumMin = 0
        Me.MyConAdjust10.CNumPoint = 0
        Me.MyConAdjust10.CNumRightMove = CType(20, Long)
        Me.MyConAdjust10.CRange = "(0-2000) %"
        Me.MyConAdjust10.CRangeRightMove = 0
        Me.MyConAdjust10.CShow = "0"
        Me.MyConAdjust10.CTrackMax = 2000
        Me.MyConAdjust10.CTrackMin = 0
        Me.MyConAdjust10.CTrackValue = 0
        Me.MyConAdjust10.CUnit = "%"
        Me.MyConAdjust10.CView = "CView"
        Me.MyConAdjust10.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust10.Name = "MyConAdjust10"
        '
        'MyConAdjust11
        '
        resources.ApplyResources(Me.MyConAdjust11, "MyConAdjust11")
        Me.MyConAdjust11.CBtnText = "写入"
        Me.MyConAdjust11.CName = "增益"
        Me.MyConAdjust11.CNTScale = 1
        Me.MyConAdjust11.CNumIncrement = 1
        Me.MyConAdjust11.CNumMax = 2000
        Me.MyConAdjust11.CNumMin = 0
        Me.MyConAdjust11.CNumPoint = 0
        Me.MyConAdjust11.CNumRightMove = CType(20, Long)
        Me.MyConAdjust11.CRange = "(0-2000) %"
        Me.MyConAdjust11.CRangeRightMove = 0
        Me.MyConAdjust11.CShow = "0"
        Me.MyConAdjust11.CTrackMax = 2000
        Me.MyConAdjust11.CTrackMin = 0
        Me.MyConAdjust11.CTrackValue = 0
        Me.MyConAdjust11.CUnit = "%"
        Me.MyConAdjust11.CView = "CView"
        Me.MyConAdjust11.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust11.Name = "MyConAdjust11"
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.GroupBox1)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Panel4)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.MyConAdjust8)
        Me.Panel4.Controls.Add(Me.MyConAdjust7)
        Me.Panel4.Controls.Add(Me.MyConAdjust6)
        Me.Panel4.Controls.Add(Me.MyConAdjust5)
        Me.Panel4.Name = "Panel4"
        '
        'MyConAdjust8
        '
        resources.ApplyResources(Me.MyConAdjust8, "MyConAdjust8")
        Me.MyConAdjust8.CBtnText = "写入"
        Me.MyConAdjust8.CName = "不工作区"
        Me.MyConAdjust8.CNTScale = 10
        Me.MyConAdjust8.CNumIncrement = 0.1
        Me.MyConAdjust8.CNumMax = 10
        Me.MyConAdjust8.CNumMin = 0
        Me.MyConAdjust8.CNumPoint = 1
        Me.MyConAdjust8.CNumRightMove = CType(20, Long)
        Me.MyConAdjust8.CRange = "(0-10.0)%"
        Me.MyConAdjust8.CRangeRightMove = 0
        Me.MyConAdjust8.CShow = "0"
        Me.MyConAdjust8.CTrackMax = 100
        Me.MyConAdjust8.CTrackMin = 0
        Me.MyConAdjust8.CTrackValue = 0
        Me.MyConAdjust8.CUnit = "%"
        Me.MyConAdjust8.CView = "CView"
        Me.MyConAdjust8.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust8.Name = "MyConAdjust8"
        '
        'MyConAdjust7
        '
        resources.ApplyResources(Me.MyConAdjust7, "MyConAdjust7")
        Me.MyConAdjust7.CBtnText = "写入"
        Me.MyConAdjust7.CName = "增益"
        Me.MyConAdjust7.CNTScale = 1
        Me.MyConAdjust7.CNumIncrement = 1
        Me.MyConAdjust7.CNumMax = 30000
        Me.MyConAdjust7.CNumMin = 0
        Me.MyConAdjust7.CNumPoint = 0
        Me.MyConAdjust7.CNumRightMove = CType(20, Long)
        Me.MyConAdjust7.CRange = "(0-30000) %"
        Me.MyConAdjust7.CRangeRightMove = 0
        Me.MyConAdjust7.CShow = "0"
        Me.MyConAdjust7.CTrackMax = 30000
        Me.MyConAdjust7.CTrackMin = 0
        Me.MyConAdjust7.CTrackValue = 0
        Me.MyConAdjust7.CUnit = "%"
        Me.MyConAdjust7.CView = "CView"
        Me.MyConAdjust7.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust7.Name = "MyConAdjust7"
        '
        'MyConAdjust6
        '
        resources.ApplyResources(Me.MyConAdjust6, "MyConAdjust6")
        Me.MyConAdjust6.CBtnText = "写入"
        Me.MyConAdjust6.CName = "最小脉冲"
        Me.MyConAdjust6.CNTScale = 1
        Me.MyConAdjust6.CNumIncrement = 1
        Me.MyConAdjust6.CNumMax = 1600
        Me.MyConAdjust6.CNumMin = 10
        Me.MyConAdjust6.CNumPoint = 0
        Me.MyConAdjust6.CNumRightMove = CType(20, Long)
        Me.MyConAdjust6.CRange = "(10-1600)ms"
        Me.MyConAdjust6.CRangeRightMove = 0
        Me.MyConAdjust6.CShow = "0"
        Me.MyConAdjust6.CTrackMax = 1600
        Me.MyConAdjust6.CTrackMin = 10
        Me.MyConAdjust6.CTrackValue = 10
        Me.MyConAdjust6.CUnit = "ms"
        Me.MyConAdjust6.CView = "CView"
        Me.MyConAdjust6.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust6.Name = "MyConAdjust6"
        '
        'MyConAdjust5
        '
        resources.ApplyResources(Me.MyConAdjust5, "MyConAdjust5")
        Me.MyConAdjust5.CBtnText = "写入"
        Me.MyConAdjust5.CName = "调节周期"
        Me.MyConAdjust5.CNTScale = 1
        Me.MyConAdjust5.CNumIncrement = 1
        Me.MyConAdjust5.CNumMax = 10000
        Me.MyConAdjust5.CNumMin = 100
        Me.MyConAdjust5.CNumPoint = 0
        Me.MyConAdjust5.CNumRightMove = CType(20, Long)
        Me.MyConAdjust5.CRange = "(100-10000)ms"
        Me.MyConAdjust5.CRangeRightMove = 5
        Me.MyConAdjust5.CShow = "0"
        Me.MyConAdjust5.CTrackMax = 10000
        Me.MyConAdjust5.CTrackMin = 100
        Me.MyConAdjust5.CTrackValue = 100
        Me.MyConAdjust5.CUnit = "ms"
        Me.MyConAdjust5.CView = "CView"
        Me.MyConAdjust5.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust5.Name = "MyConAdjust5"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Controls.Add(Me.MyConAdjust4)
        Me.Panel3.Controls.Add(Me.MyConAdjust3)
        Me.Panel3.Controls.Add(Me.MyConAdjust2)
        Me.Panel3.Name = "Panel3"
        '
        'MyConAdjust4
        '
        resources.ApplyResources(Me.MyConAdjust4, "MyConAdjust4")
        Me.MyConAdjust4.CBtnText = "写入"
        Me.MyConAdjust4.CName = "变化率"
        Me.MyConAdjust4.CNTScale = 1
        Me.MyConAdjust4.CNumIncrement = 1
        Me.MyConAdjust4.CNumMax = 2000
        Me.MyConAdjust4.CNumMin = 0
        Me.MyConAdjust4.CNumPoint = 0
        Me.MyConAdjust4.CNumRightMove = CType(20, Long)
        Me.MyConAdjust4.CRange = "(0-2000) %"
        Me.MyConAdjust4.CRangeRightMove = 0
        Me.MyConAdjust4.CShow = "0"
        Me.MyConAdjust4.CTrackMax = 2000
        Me.MyConAdjust4.CTrackMin = 0
        Me.MyConAdjust4.CTrackValue = 0
        Me.MyConAdjust4.CUnit = "%"
        Me.MyConAdjust4.CView = "CView"
        Me.MyConAdjust4.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust4.Name = "MyConAdjust4"
        '
        'MyConAdjust3
        '
        resources.ApplyResources(Me.MyConAdjust3, "MyConAdjust3")
        Me.MyConAdjust3.CBtnText = "写入"
        Me.MyConAdjust3.CName = "稳定度"
        Me.MyConAdjust3.CNTScale = 1
        Me.MyConAdjust3.CNumIncrement = 1
        Me.MyConAdjust3.CNumMax = 2000
        Me.MyConAdjust3.CNumMin = 0
        Me.MyConAdjust3.CNumPoint = 0
        Me.MyConAdjust3.CNumRightMove = CType(20, Long)
        Me.MyConAdjust3.CRange = "(0-2000) %"
        Me.MyConAdjust3.CRangeRightMove = 0
        Me.MyConAdjust3.CShow = "0"
        Me.MyConAdjust3.CTrackMax = 2000
        Me.MyConAdjust3.CTrackMin = 0
        Me.MyConAdjust3.CTrackValue = 0
        Me.MyConAdjust3.CUnit = "%"
        Me.MyConAdjust3.CView = "CView"
        Me.MyConAdjust3.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust3.Name = "MyConAdjust3"
        '
        'MyConAdjust2
        '
        resources.ApplyResources(Me.MyConAdjust2, "MyConAdjust2")
        Me.MyConAdjust2.CBtnText = "写入"
        Me.MyConAdjust2.CName = "增益"
        Me.MyConAdjust2.CNTScale = 1
        Me.MyConAdjust2.CNumIncrement = 1
        Me.MyConAdjust2.CNumMax = 2000
        Me.MyConAdjust2.CNumMin = 0
        Me.MyConAdjust2.CNumPoint = 0
        Me.MyConAdjust2.CNumRightMove = CType(20, Long)
        Me.MyConAdjust2.CRange = "(0-2000) %"
        Me.MyConAdjust2.CRangeRightMove = 0
        Me.MyConAdjust2.CShow = "0"
        Me.MyConAdjust2.CTrackMax = 2000
        Me.MyConAdjust2.CTrackMin = 0
        Me.MyConAdjust2.CTrackValue = 0
        Me.MyConAdjust2.CUnit = "%"
        Me.MyConAdjust2.CView = "CView"
        Me.MyConAdjust2.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust2.Name = "MyConAdjust2"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.Panel7)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Panel7
        '
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Controls.Add(Me.MyConAdjust1)
        Me.Panel7.Name = "Panel7"
        '
        'MyConAdjust1
        '
        resources.ApplyResources(Me.MyConAdjust1, "MyConAdjust1")
        Me.MyConAdjust1.CBtnText = "写入"
        Me.MyConAdjust1.CName = "差频"
        Me.MyConAdjust1.CNTScale = 100
        Me.MyConAdjust1.CNumIncrement = 0.01
        Me.MyConAdjust1.CNumMax = 1
        Me.MyConAdjust1.CNumMin = 0
        Me.MyConAdjust1.CNumPoint = 2
        Me.MyConAdjust1.CNumRightMove = CType(20, Long)
        Me.MyConAdjust1.CRange = "(0-1.00)Hz"
        Me.MyConAdjust1.CRangeRightMove = 0
        Me.MyConAdjust1.CShow = "0"
        Me.MyConAdjust1.CTrackMax = 100
        Me.MyConAdjust1.CTrackMin = 0
        Me.MyConAdjust1.CTrackValue = 0
        Me.MyConAdjust1.CUnit = "Hz"
        Me.MyConAdjust1.CView = "CView"
        Me.MyConAdjust1.CViewStyle = UserControl.MyConAdjust.CVType.CView
        Me.MyConAdjust1.Name = "MyConAdjust1"
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.Panel11)
        Me.Panel2.Name = "Panel2"
        '
        'Panel12
        '
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Controls.Add(Me.CheckBox15)
        Me.Panel12.Controls.Add(Me.CheckBox9)
        Me.Panel12.Controls.Add(Me.CheckBox13)
        Me.Panel12.Controls.Add(Me.CheckBox7)
        Me.Panel12.Controls.Add(Me.CheckBox11)
        Me.Panel12.Controls.Add(Me.CheckBox5)
        Me.Panel12.Controls.Add(Me.CheckBox3)
        Me.Panel12.Controls.Add(Me.CheckBox1)
        Me.Panel12.Name = "Panel12"
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Controls.Add(Me.CheckBox16)
        Me.Panel11.Controls.Add(Me.CheckBox10)
        Me.Panel11.Controls.Add(Me.CheckBox14)
        Me.Panel11.Controls.Add(Me.CheckBox8)
        Me.Panel11.Controls.Add(Me.CheckBox12)
        Me.Panel11.Controls.Add(Me.CheckBox6)
        Me.Panel11.Controls.Add(Me.CheckBox4)
        Me.Panel11.Controls.Add(Me.CheckBox2)
        Me.Panel11.Name = "Panel11"
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Frm_SyncCtrl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel13)
        Me.Name = "Frm_SyncCtrl"
        Me.Panel13.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents MyConAdjust25 As UserControl.MyConAdjust
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents MyConAdjust16 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust17 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust18 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust19 As UserControl.MyConAdjust
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents MyConAdjust20 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust21 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust22 As UserControl.MyConAdjust
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents MyConAdjust12 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust13 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust14 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust15 As UserControl.MyConAdjust
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents MyConAdjust9 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust10 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust11 As UserControl.MyConAdjust
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents MyConAdjust8 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust7 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust6 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust5 As UserControl.MyConAdjust
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MyConAdjust4 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust3 As UserControl.MyConAdjust
    Friend WithEvents MyConAdjust2 As UserControl.MyConAdjust
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents MyConAdjust1 As UserControl.MyConAdjust
End Class
