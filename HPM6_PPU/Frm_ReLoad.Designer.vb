<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ReLoad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_ReLoad))
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.EditConfig_20 = New UserControl.EditConfig_
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.cboStr_4e = New UserControl.MyCombobox
        Me.cboStr_4 = New UserControl.MyCombobox
        Me.EditConfig_31 = New UserControl.EditConfig_
        Me.EditConfig_32 = New UserControl.EditConfig_
        Me.ComboBox12 = New UserControl.MyCombobox
        Me.EditConfig_16 = New UserControl.EditConfig_
        Me.Label12 = New System.Windows.Forms.Label
        Me.EditConfig_17 = New UserControl.EditConfig_
        Me.EditConfig_24 = New UserControl.EditConfig_
        Me.EditConfig_18 = New UserControl.EditConfig_
        Me.EditConfig_19 = New UserControl.EditConfig_
        Me.ComboBox7 = New UserControl.MyCombobox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox8 = New UserControl.MyCombobox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.EditConfig_15 = New UserControl.EditConfig_
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.cboStr_3e = New UserControl.MyCombobox
        Me.cboStr_3 = New UserControl.MyCombobox
        Me.EditConfig_29 = New UserControl.EditConfig_
        Me.EditConfig_30 = New UserControl.EditConfig_
        Me.ComboBox11 = New UserControl.MyCombobox
        Me.EditConfig_11 = New UserControl.EditConfig_
        Me.Label11 = New System.Windows.Forms.Label
        Me.EditConfig_12 = New UserControl.EditConfig_
        Me.EditConfig_23 = New UserControl.EditConfig_
        Me.EditConfig_13 = New UserControl.EditConfig_
        Me.EditConfig_14 = New UserControl.EditConfig_
        Me.ComboBox5 = New UserControl.MyCombobox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox6 = New UserControl.MyCombobox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.EditConfig_10 = New UserControl.EditConfig_
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboStr_2e = New UserControl.MyCombobox
        Me.cboStr_2 = New UserControl.MyCombobox
        Me.EditConfig_27 = New UserControl.EditConfig_
        Me.EditConfig_28 = New UserControl.EditConfig_
        Me.ComboBox10 = New UserControl.MyCombobox
        Me.EditConfig_6 = New UserControl.EditConfig_
        Me.Label10 = New System.Windows.Forms.Label
        Me.EditConfig_7 = New UserControl.EditConfig_
        Me.EditConfig_22 = New UserControl.EditConfig_
        Me.EditConfig_8 = New UserControl.EditConfig_
        Me.EditConfig_9 = New UserControl.EditConfig_
        Me.ComboBox2 = New UserControl.MyCombobox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox4 = New UserControl.MyCombobox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.EditConfig_1 = New UserControl.EditConfig_
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboStr_1e = New UserControl.MyCombobox
        Me.cboStr_1 = New UserControl.MyCombobox
        Me.EditConfig_26 = New UserControl.EditConfig_
        Me.EditConfig_25 = New UserControl.EditConfig_
        Me.ComboBox9 = New UserControl.MyCombobox
        Me.Label9 = New System.Windows.Forms.Label
        Me.EditConfig_21 = New UserControl.EditConfig_
        Me.EditConfig_5 = New UserControl.EditConfig_
        Me.EditConfig_4 = New UserControl.EditConfig_
        Me.EditConfig_3 = New UserControl.EditConfig_
        Me.EditConfig_2 = New UserControl.EditConfig_
        Me.ComboBox1 = New UserControl.MyCombobox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox3 = New UserControl.MyCombobox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Panel9.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel9
        '
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Controls.Add(Me.Panel1)
        Me.Panel9.Controls.Add(Me.Panel3)
        Me.Panel9.Name = "Panel9"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.GroupBox1)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.Panel6)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Panel6
        '
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Controls.Add(Me.EditConfig_20)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.cboStr_4e)
        Me.Panel6.Controls.Add(Me.cboStr_4)
        Me.Panel6.Controls.Add(Me.EditConfig_31)
        Me.Panel6.Controls.Add(Me.EditConfig_32)
        Me.Panel6.Controls.Add(Me.ComboBox12)
        Me.Panel6.Controls.Add(Me.EditConfig_16)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.EditConfig_17)
        Me.Panel6.Controls.Add(Me.EditConfig_24)
        Me.Panel6.Controls.Add(Me.EditConfig_18)
        Me.Panel6.Controls.Add(Me.EditConfig_19)
        Me.Panel6.Controls.Add(Me.ComboBox7)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.ComboBox8)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Name = "Panel6"
        '
        'EditConfig_20
        '
        resources.ApplyResources(Me.EditConfig_20, "EditConfig_20")
        Me.EditConfig_20.CName = "询问功率"
        Me.EditConfig_20.CNTScale = CType(1, Long)
        Me.EditConfig_20.CNumIncrement = 1
        Me.EditConfig_20.CNumMax = 60000
        Me.EditConfig_20.CNumMin = 0
        Me.EditConfig_20.CNumPoint = 0
        Me.EditConfig_20.CNumRightMove = CType(30, Long)
        Me.EditConfig_20.CRange = "(0-60000)kW"
        Me.EditConfig_20.CRangeRightMove = CType(35, Long)
        Me.EditConfig_20.CTrackMax = 60000
        Me.EditConfig_20.CTrackMin = 0
        Me.EditConfig_20.CUnit = "kW"
        Me.EditConfig_20.CValue = CType(50, Long)
        Me.EditConfig_20.CView = "CView"
        Me.EditConfig_20.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_20.Name = "EditConfig_20"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Name = "Label20"
        '
        'cboStr_4e
        '
        resources.ApplyResources(Me.cboStr_4e, "cboStr_4e")
        Me.cboStr_4e.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_4e.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_4e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_4e.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_4e.Name = "cboStr_4e"
        '
        'cboStr_4
        '
        resources.ApplyResources(Me.cboStr_4, "cboStr_4")
        Me.cboStr_4.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_4.Name = "cboStr_4"
        '
        'EditConfig_31
        '
        resources.ApplyResources(Me.EditConfig_31, "EditConfig_31")
        Me.EditConfig_31.CName = "优先级"
        Me.EditConfig_31.CNTScale = CType(1, Long)
        Me.EditConfig_31.CNumIncrement = 1
        Me.EditConfig_31.CNumMax = 128
        Me.EditConfig_31.CNumMin = 0
        Me.EditConfig_31.CNumPoint = 0
        Me.EditConfig_31.CNumRightMove = CType(30, Long)
        Me.EditConfig_31.CRange = "(0-128)"
        Me.EditConfig_31.CRangeRightMove = CType(35, Long)
        Me.EditConfig_31.CTrackMax = 128
        Me.EditConfig_31.CTrackMin = 0
        Me.EditConfig_31.CUnit = ""
        Me.EditConfig_31.CValue = CType(50, Long)
        Me.EditConfig_31.CView = "CView"
        Me.EditConfig_31.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_31.Name = "EditConfig_31"
        '
        'EditConfig_32
        '
        resources.ApplyResources(Me.EditConfig_32, "EditConfig_32")
        Me.EditConfig_32.CName = "ID"
        Me.EditConfig_32.CNTScale = CType(1, Long)
        Me.EditConfig_32.CNumIncrement = 1
        Me.EditConfig_32.CNumMax = 128
        Me.EditConfig_32.CNumMin = 0
        Me.EditConfig_32.CNumPoint = 0
        Me.EditConfig_32.CNumRightMove = CType(30, Long)
        Me.EditConfig_32.CRange = "(0-128)"
        Me.EditConfig_32.CRangeRightMove = CType(35, Long)
        Me.EditConfig_32.CTrackMax = 128
        Me.EditConfig_32.CTrackMin = 0
        Me.EditConfig_32.CUnit = ""
        Me.EditConfig_32.CValue = CType(50, Long)
        Me.EditConfig_32.CView = "CView"
        Me.EditConfig_32.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_32.Name = "EditConfig_32"
        '
        'ComboBox12
        '
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Name = "ComboBox12"
        '
        'EditConfig_16
        '
        resources.ApplyResources(Me.EditConfig_16, "EditConfig_16")
        Me.EditConfig_16.CName = "反馈失败时间"
        Me.EditConfig_16.CNTScale = CType(1, Long)
        Me.EditConfig_16.CNumIncrement = 1
        Me.EditConfig_16.CNumMax = 3600
        Me.EditConfig_16.CNumMin = 0
        Me.EditConfig_16.CNumPoint = 0
        Me.EditConfig_16.CNumRightMove = CType(30, Long)
        Me.EditConfig_16.CRange = "(0-3600)s"
        Me.EditConfig_16.CRangeRightMove = CType(35, Long)
        Me.EditConfig_16.CTrackMax = 3600
        Me.EditConfig_16.CTrackMin = 0
        Me.EditConfig_16.CUnit = "s"
        Me.EditConfig_16.CValue = CType(50, Long)
        Me.EditConfig_16.CView = "CView"
        Me.EditConfig_16.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_16.Name = "EditConfig_16"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Name = "Label12"
        '
        'EditConfig_17
        '
        resources.ApplyResources(Me.EditConfig_17, "EditConfig_17")
        Me.EditConfig_17.CName = "应答时间"
        Me.EditConfig_17.CNTScale = CType(1, Long)
        Me.EditConfig_17.CNumIncrement = 1
        Me.EditConfig_17.CNumMax = 3600
        Me.EditConfig_17.CNumMin = 0
        Me.EditConfig_17.CNumPoint = 0
        Me.EditConfig_17.CNumRightMove = CType(30, Long)
        Me.EditConfig_17.CRange = "(0-3600)s"
        Me.EditConfig_17.CRangeRightMove = CType(35, Long)
        Me.EditConfig_17.CTrackMax = 3600
        Me.EditConfig_17.CTrackMin = 0
        Me.EditConfig_17.CUnit = "s"
        Me.EditConfig_17.CValue = CType(50, Long)
        Me.EditConfig_17.CView = "CView"
        Me.EditConfig_17.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_17.Name = "EditConfig_17"
        '
        'EditConfig_24
        '
        resources.ApplyResources(Me.EditConfig_24, "EditConfig_24")
        Me.EditConfig_24.CName = "请求失败时间"
        Me.EditConfig_24.CNTScale = CType(1, Long)
        Me.EditConfig_24.CNumIncrement = 1
        Me.EditConfig_24.CNumMax = 3600
        Me.EditConfig_24.CNumMin = 0
        Me.EditConfig_24.CNumPoint = 0
        Me.EditConfig_24.CNumRightMove = CType(30, Long)
        Me.EditConfig_24.CRange = "(0-3600)s"
        Me.EditConfig_24.CRangeRightMove = CType(35, Long)
        Me.EditConfig_24.CTrackMax = 3600
        Me.EditConfig_24.CTrackMin = 0
        Me.EditConfig_24.CUnit = "s"
        Me.EditConfig_24.CValue = CType(50, Long)
        Me.EditConfig_24.CView = "CView"
        Me.EditConfig_24.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_24.Name = "EditConfig_24"
        '
        'EditConfig_18
        '
        resources.ApplyResources(Me.EditConfig_18, "EditConfig_18")
        Me.EditConfig_18.CName = "稳定时间"
        Me.EditConfig_18.CNTScale = CType(1, Long)
        Me.EditConfig_18.CNumIncrement = 1
        Me.EditConfig_18.CNumMax = 3600
        Me.EditConfig_18.CNumMin = 0
        Me.EditConfig_18.CNumPoint = 0
        Me.EditConfig_18.CNumRightMove = CType(30, Long)
        Me.EditConfig_18.CRange = "(0-3600)s"
        Me.EditConfig_18.CRangeRightMove = CType(35, Long)
        Me.EditConfig_18.CTrackMax = 3600
        Me.EditConfig_18.CTrackMin = 0
        Me.EditConfig_18.CUnit = "s"
        Me.EditConfig_18.CValue = CType(50, Long)
        Me.EditConfig_18.CView = "CView"
        Me.EditConfig_18.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_18.Name = "EditConfig_18"
        '
        'EditConfig_19
        '
        resources.ApplyResources(Me.EditConfig_19, "EditConfig_19")
        Me.EditConfig_19.CName = "额定功率"
        Me.EditConfig_19.CNTScale = CType(1, Long)
        Me.EditConfig_19.CNumIncrement = 1
        Me.EditConfig_19.CNumMax = 60000
        Me.EditConfig_19.CNumMin = 0
        Me.EditConfig_19.CNumPoint = 0
        Me.EditConfig_19.CNumRightMove = CType(30, Long)
        Me.EditConfig_19.CRange = "(0-60000)kW"
        Me.EditConfig_19.CRangeRightMove = CType(35, Long)
        Me.EditConfig_19.CTrackMax = 60000
        Me.EditConfig_19.CTrackMin = 0
        Me.EditConfig_19.CUnit = "kW"
        Me.EditConfig_19.CValue = CType(50, Long)
        Me.EditConfig_19.CView = "CView"
        Me.EditConfig_19.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_19.Name = "EditConfig_19"
        '
        'ComboBox7
        '
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Name = "ComboBox7"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Name = "Label7"
        '
        'ComboBox8
        '
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Name = "ComboBox8"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Name = "Label8"
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Panel5)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.EditConfig_15)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.cboStr_3e)
        Me.Panel5.Controls.Add(Me.cboStr_3)
        Me.Panel5.Controls.Add(Me.EditConfig_29)
        Me.Panel5.Controls.Add(Me.EditConfig_30)
        Me.Panel5.Controls.Add(Me.ComboBox11)
        Me.Panel5.Controls.Add(Me.EditConfig_11)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.EditConfig_12)
        Me.Panel5.Controls.Add(Me.EditConfig_23)
        Me.Panel5.Controls.Add(Me.EditConfig_13)
        Me.Panel5.Controls.Add(Me.EditConfig_14)
        Me.Panel5.Controls.Add(Me.ComboBox5)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.ComboBox6)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Name = "Panel5"
        '
        'EditConfig_15
        '
        resources.ApplyResources(Me.EditConfig_15, "EditConfig_15")
        Me.EditConfig_15.CName = "询问功率"
        Me.EditConfig_15.CNTScale = CType(1, Long)
        Me.EditConfig_15.CNumIncrement = 1
        Me.EditConfig_15.CNumMax = 60000
        Me.EditConfig_15.CNumMin = 0
        Me.EditConfig_15.CNumPoint = 0
        Me.EditConfig_15.CNumRightMove = CType(30, Long)
        Me.EditConfig_15.CRange = "(0-60000)kW"
        Me.EditConfig_15.CRangeRightMove = CType(35, Long)
        Me.EditConfig_15.CTrackMax = 60000
        Me.EditConfig_15.CTrackMin = 0
        Me.EditConfig_15.CUnit = "kW"
        Me.EditConfig_15.CValue = CType(50, Long)
        Me.EditConfig_15.CView = "CView"
        Me.EditConfig_15.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_15.Name = "EditConfig_15"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Name = "Label18"
        '
        'cboStr_3e
        '
        resources.ApplyResources(Me.cboStr_3e, "cboStr_3e")
        Me.cboStr_3e.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_3e.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_3e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_3e.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_3e.Name = "cboStr_3e"
        '
        'cboStr_3
        '
        resources.ApplyResources(Me.cboStr_3, "cboStr_3")
        Me.cboStr_3.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_3.Name = "cboStr_3"
        '
        'EditConfig_29
        '
        resources.ApplyResources(Me.EditConfig_29, "EditConfig_29")
        Me.EditConfig_29.CName = "优先级"
        Me.EditConfig_29.CNTScale = CType(1, Long)
        Me.EditConfig_29.CNumIncrement = 1
        Me.EditConfig_29.CNumMax = 128
        Me.EditConfig_29.CNumMin = 0
        Me.EditConfig_29.CNumPoint = 0
        Me.EditConfig_29.CNumRightMove = CType(30, Long)
        Me.EditConfig_29.CRange = "(0-128)"
        Me.EditConfig_29.CRangeRightMove = CType(35, Long)
        Me.EditConfig_29.CTrackMax = 128
        Me.EditConfig_29.CTrackMin = 0
        Me.EditConfig_29.CUnit = ""
        Me.EditConfig_29.CValue = CType(50, Long)
        Me.EditConfig_29.CView = "CView"
        Me.EditConfig_29.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_29.Name = "EditConfig_29"
        '
        'EditConfig_30
        '
        resources.ApplyResources(Me.EditConfig_30, "EditConfig_30")
        Me.EditConfig_30.CName = "ID"
        Me.EditConfig_30.CNTScale = CType(1, Long)
        Me.EditConfig_30.CNumIncrement = 1
        Me.EditConfig_30.CNumMax = 128
        Me.EditConfig_30.CNumMin = 0
        Me.EditConfig_30.CNumPoint = 0
        Me.EditConfig_30.CNumRightMove = CType(30, Long)
        Me.EditConfig_30.CRange = "(0-128)"
        Me.EditConfig_30.CRangeRightMove = CType(35, Long)
        Me.EditConfig_30.CTrackMax = 128
        Me.EditConfig_30.CTrackMin = 0
        Me.EditConfig_30.CUnit = ""
        Me.EditConfig_30.CValue = CType(50, Long)
        Me.EditConfig_30.CView = "CView"
        Me.EditConfig_30.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_30.Name = "EditConfig_30"
        '
        'ComboBox11
        '
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Name = "ComboBox11"
        '
        'EditConfig_11
        '
        resources.ApplyResources(Me.EditConfig_11, "EditConfig_11")
        Me.EditConfig_11.CName = "反馈失败时间"
        Me.EditConfig_11.CNTScale = CType(1, Long)
        Me.EditConfig_11.CNumIncrement = 1
        Me.EditConfig_11.CNumMax = 3600
        Me.EditConfig_11.CNumMin = 0
        Me.EditConfig_11.CNumPoint = 0
        Me.EditConfig_11.CNumRightMove = CType(30, Long)
        Me.EditConfig_11.CRange = "(0-3600)s"
        Me.EditConfig_11.CRangeRightMove = CType(35, Long)
        Me.EditConfig_11.CTrackMax = 3600
        Me.EditConfig_11.CTrackMin = 0
        Me.EditConfig_11.CUnit = "s"
        Me.EditConfig_11.CValue = CType(50, Long)
        Me.EditConfig_11.CView = "CView"
        Me.EditConfig_11.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_11.Name = "EditConfig_11"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Name = "Label11"
        '
        'EditConfig_12
        '
        resources.ApplyResources(Me.EditConfig_12, "EditConfig_12")
        Me.EditConfig_12.CName = "应答时间"
        Me.EditConfig_12.CNTScale = CType(1, Long)
        Me.EditConfig_12.CNumIncrement = 1
        Me.EditConfig_12.CNumMax = 3600
        Me.EditConfig_12.CNumMin = 0
        Me.EditConfig_12.CNumPoint = 0
        Me.EditConfig_12.CNumRightMove = CType(30, Long)
        Me.EditConfig_12.CRange = "(0-3600)s"
        Me.EditConfig_12.CRangeRightMove = CType(35, Long)
        Me.EditConfig_12.CTrackMax = 3600
        Me.EditConfig_12.CTrackMin = 0
        Me.EditConfig_12.CUnit = "s"
        Me.EditConfig_12.CValue = CType(50, Long)
        Me.EditConfig_12.CView = "CView"
        Me.EditConfig_12.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_12.Name = "EditConfig_12"
        '
        'EditConfig_23
        '
        resources.ApplyResources(Me.EditConfig_23, "EditConfig_23")
        Me.EditConfig_23.CName = "请求失败时间"
        Me.EditConfig_23.CNTScale = CType(1, Long)
        Me.EditConfig_23.CNumIncrement = 1
        Me.EditConfig_23.CNumMax = 3600
        Me.EditConfig_23.CNumMin = 0
        Me.EditConfig_23.CNumPoint = 0
        Me.EditConfig_23.CNumRightMove = CType(30, Long)
        Me.EditConfig_23.CRange = "(0-3600)s"
        Me.EditConfig_23.CRangeRightMove = CType(35, Long)
        Me.EditConfig_23.CTrackMax = 3600
        Me.EditConfig_23.CTrackMin = 0
        Me.EditConfig_23.CUnit = "s"
        Me.EditConfig_23.CValue = CType(50, Long)
        Me.EditConfig_23.CView = "CView"
        Me.EditConfig_23.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_23.Name = "EditConfig_23"
        '
        'EditConfig_13
        '
        resources.ApplyResources(Me.EditConfig_13, "EditConfig_13")
        Me.EditConfig_13.CName = "稳定时间"
        Me.EditConfig_13.CNTScale = CType(1, Long)
        Me.EditConfig_13.CNumIncrement = 1
        Me.EditConfig_13.CNumMax = 3600
        Me.EditConfig_13.CNumMin = 0
        Me.EditConfig_13.CNumPoint = 0
        Me.EditConfig_13.CNumRightMove = CType(30, Long)
        Me.EditConfig_13.CRange = "(0-3600)s"
        Me.EditConfig_13.CRangeRightMove = CType(35, Long)
        Me.EditConfig_13.CTrackMax = 3600
        Me.EditConfig_13.CTrackMin = 0
        Me.EditConfig_13.CUnit = "s"
        Me.EditConfig_13.CValue = CType(50, Long)
        Me.EditConfig_13.CView = "CView"
        Me.EditConfig_13.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_13.Name = "EditConfig_13"
        '
        'EditConfig_14
        '
        resources.ApplyResources(Me.EditConfig_14, "EditConfig_14")
        Me.EditConfig_14.CName = "额定功率"
        Me.EditConfig_14.CNTScale = CType(1, Long)
        Me.EditConfig_14.CNumIncrement = 1
        Me.EditConfig_14.CNumMax = 60000
        Me.EditConfig_14.CNumMin = 0
        Me.EditConfig_14.CNumPoint = 0
        Me.EditConfig_14.CNumRightMove = CType(30, Long)
        Me.EditConfig_14.CRange = "(0-60000)kW"
        Me.EditConfig_14.CRangeRightMove = CType(35, Long)
        Me.EditConfig_14.CTrackMax = 60000
        Me.EditConfig_14.CTrackMin = 0
        Me.EditConfig_14.CUnit = "kW"
        Me.EditConfig_14.CValue = CType(50, Long)
        Me.EditConfig_14.CView = "CView"
        Me.EditConfig_14.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_14.Name = "EditConfig_14"
        '
        'ComboBox5
        '
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Name = "ComboBox5"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Name = "Label5"
        '
        'ComboBox6
        '
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Name = "ComboBox6"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Name = "Label6"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.EditConfig_10)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.cboStr_2e)
        Me.Panel2.Controls.Add(Me.cboStr_2)
        Me.Panel2.Controls.Add(Me.EditConfig_27)
        Me.Panel2.Controls.Add(Me.EditConfig_28)
        Me.Panel2.Controls.Add(Me.ComboBox10)
        Me.Panel2.Controls.Add(Me.EditConfig_6)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.EditConfig_7)
        Me.Panel2.Controls.Add(Me.EditConfig_22)
        Me.Panel2.Controls.Add(Me.EditConfig_8)
        Me.Panel2.Controls.Add(Me.EditConfig_9)
        Me.Panel2.Controls.Add(Me.ComboBox2)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.ComboBox4)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Name = "Panel2"
        '
        'EditConfig_10
        '
        resources.ApplyResources(Me.EditConfig_10, "EditConfig_10")
        Me.EditConfig_10.CName = "询问功率"
        Me.EditConfig_10.CNTScale = CType(1, Long)
        Me.EditConfig_10.CNumIncrement = 1
        Me.EditConfig_10.CNumMax = 60000
        Me.EditConfig_10.CNumMin = 0
        Me.EditConfig_10.CNumPoint = 0
        Me.EditConfig_10.CNumRightMove = CType(30, Long)
        Me.EditConfig_10.CRange = "(0-60000)kW"
        Me.EditConfig_10.CRangeRightMove = CType(35, Long)
        Me.EditConfig_10.CTrackMax = 60000
        Me.EditConfig_10.CTrackMin = 0
        Me.EditConfig_10.CUnit = "kW"
        Me.EditConfig_10.CValue = CType(50, Long)
        Me.EditConfig_10.CView = "CView"
        Me.EditConfig_10.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_10.Name = "EditConfig_10"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Name = "Label16"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Name = "Label15"
        '
        'cboStr_2e
        '
        resources.ApplyResources(Me.cboStr_2e, "cboStr_2e")
        Me.cboStr_2e.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_2e.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_2e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_2e.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_2e.Name = "cboStr_2e"
        '
        'cboStr_2
        '
        resources.ApplyResources(Me.cboStr_2, "cboStr_2")
        Me.cboStr_2.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_2.Name = "cboStr_2"
        '
        'EditConfig_27
        '
        resources.ApplyResources(Me.EditConfig_27, "EditConfig_27")
        Me.EditConfig_27.CName = "优先级"
        Me.EditConfig_27.CNTScale = CType(1, Long)
        Me.EditConfig_27.CNumIncrement = 1
        Me.EditConfig_27.CNumMax = 128
        Me.EditConfig_27.CNumMin = 0
        Me.EditConfig_27.CNumPoint = 0
        Me.EditConfig_27.CNumRightMove = CType(30, Long)
        Me.EditConfig_27.CRange = "(0-128)"
        Me.EditConfig_27.CRangeRightMove = CType(35, Long)
        Me.EditConfig_27.CTrackMax = 128
        Me.EditConfig_27.CTrackMin = 0
        Me.EditConfig_27.CUnit = ""
        Me.EditConfig_27.CValue = CType(50, Long)
        Me.EditConfig_27.CView = "CView"
        Me.EditConfig_27.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_27.Name = "EditConfig_27"
        '
        'EditConfig_28
        '
        resources.ApplyResources(Me.EditConfig_28, "EditConfig_28")
        Me.EditConfig_28.CName = "ID"
        Me.EditConfig_28.CNTScale = CType(1, Long)
        Me.EditConfig_28.CNumIncrement = 1
        Me.EditConfig_28.CNumMax = 128
        Me.EditConfig_28.CNumMin = 0
        Me.EditConfig_28.CNumPoint = 0
        Me.EditConfig_28.CNumRightMove = CType(30, Long)
        Me.EditConfig_28.CRange = "(0-128)"
        Me.EditConfig_28.CRangeRightMove = CType(35, Long)
        Me.EditConfig_28.CTrackMax = 128
        Me.EditConfig_28.CTrackMin = 0
        Me.EditConfig_28.CUnit = ""
        Me.EditConfig_28.CValue = CType(50, Long)
        Me.EditConfig_28.CView = "CView"
        Me.EditConfig_28.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_28.Name = "EditConfig_28"
        '
        'ComboBox10
        '
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Name = "ComboBox10"
        '
        'EditConfig_6
        '
        resources.ApplyResources(Me.EditConfig_6, "EditConfig_6")
        Me.EditConfig_6.CName = "反馈失败时间"
        Me.EditConfig_6.CNTScale = CType(1, Long)
        Me.EditConfig_6.CNumIncrement = 1
        Me.EditConfig_6.CNumMax = 3600
        Me.EditConfig_6.CNumMin = 0
        Me.EditConfig_6.CNumPoint = 0
        Me.EditConfig_6.CNumRightMove = CType(30, Long)
        Me.EditConfig_6.CRange = "(0-3600)s"
        Me.EditConfig_6.CRangeRightMove = CType(35, Long)
        Me.EditConfig_6.CTrackMax = 3600
        Me.EditConfig_6.CTrackMin = 0
        Me.EditConfig_6.CUnit = "s"
        Me.EditConfig_6.CValue = CType(50, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_6.Name = "EditConfig_6"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Name = "Label10"
        '
        'EditConfig_7
        '
        resources.ApplyResources(Me.EditConfig_7, "EditConfig_7")
        Me.EditConfig_7.CName = "应答时间"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1
        Me.EditConfig_7.CNumMax = 3600
        Me.EditConfig_7.CNumMin = 0
        Me.EditConfig_7.CNumPoint = 0
        Me.EditConfig_7.CNumRightMove = CType(30, Long)
        Me.EditConfig_7.CRange = "(0-3600)s"
        Me.EditConfig_7.CRangeRightMove = CType(35, Long)
        Me.EditConfig_7.CTrackMax = 3600
        Me.EditConfig_7.CTrackMin = 0
        Me.EditConfig_7.CUnit = "s"
        Me.EditConfig_7.CValue = CType(50, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_7.Name = "EditConfig_7"
        '
        'EditConfig_22
        '
        resources.ApplyResources(Me.EditConfig_22, "EditConfig_22")
        Me.EditConfig_22.CName = "请求失败时间"
        Me.EditConfig_22.CNTScale = CType(1, Long)
        Me.EditConfig_22.CNumIncrement = 1
        Me.EditConfig_22.CNumMax = 3600
        Me.EditConfig_22.CNumMin = 0
        Me.EditConfig_22.CNumPoint = 0
        Me.EditConfig_22.CNumRightMove = CType(30, Long)
        Me.EditConfig_22.CRange = "(0-3600)s"
        Me.EditConfig_22.CRangeRightMove = CType(35, Long)
        Me.EditConfig_22.CTrackMax = 3600
        Me.EditConfig_22.CTrackMin = 0
        Me.EditConfig_22.CUnit = "s"
        Me.EditConfig_22.CValue = CType(50, Long)
        Me.EditConfig_22.CView = "CView"
        Me.EditConfig_22.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_22.Name = "EditConfig_22"
        '
        'EditConfig_8
        '
        resources.ApplyResources(Me.EditConfig_8, "EditConfig_8")
        Me.EditConfig_8.CName = "稳定时间"
        Me.EditConfig_8.CNTScale = CType(1, Long)
        Me.EditConfig_8.CNumIncrement = 1
        Me.EditConfig_8.CNumMax = 3600
        Me.EditConfig_8.CNumMin = 0
        Me.EditConfig_8.CNumPoint = 0
        Me.EditConfig_8.CNumRightMove = CType(30, Long)
        Me.EditConfig_8.CRange = "(0-3600)s"
        Me.EditConfig_8.CRangeRightMove = CType(35, Long)
        Me.EditConfig_8.CTrackMax = 3600
        Me.EditConfig_8.CTrackMin = 0
        Me.EditConfig_8.CUnit = "s"
        Me.EditConfig_8.CValue = CType(50, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_8.Name = "EditConfig_8"
        '
        'EditConfig_9
        '
        resources.ApplyResources(Me.EditConfig_9, "EditConfig_9")
        Me.EditConfig_9.CName = "额定功率"
        Me.EditConfig_9.CNTScale = CType(1, Long)
        Me.EditConfig_9.CNumIncrement = 1
        Me.EditConfig_9.CNumMax = 60000
        Me.EditConfig_9.CNumMin = 0
        Me.EditConfig_9.CNumPoint = 0
        Me.EditConfig_9.CNumRightMove = CType(30, Long)
        Me.EditConfig_9.CRange = "(0-60000)kW"
        Me.EditConfig_9.CRangeRightMove = CType(35, Long)
        Me.EditConfig_9.CTrackMax = 60000
        Me.EditConfig_9.CTrackMin = 0
        Me.EditConfig_9.CUnit = "kW"
        Me.EditConfig_9.CValue = CType(50, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_9.Name = "EditConfig_9"
        '
        'ComboBox2
        '
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Name = "Label2"
        '
        'ComboBox4
        '
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Name = "ComboBox4"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Name = "Label4"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.EditConfig_1)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.cboStr_1e)
        Me.Panel4.Controls.Add(Me.cboStr_1)
        Me.Panel4.Controls.Add(Me.EditConfig_26)
        Me.Panel4.Controls.Add(Me.EditConfig_25)
        Me.Panel4.Controls.Add(Me.ComboBox9)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.EditConfig_21)
        Me.Panel4.Controls.Add(Me.EditConfig_5)
        Me.Panel4.Controls.Add(Me.EditConfig_4)
        Me.Panel4.Controls.Add(Me.EditConfig_3)
        Me.Panel4.Controls.Add(Me.EditConfig_2)
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.ComboBox3)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Name = "Panel4"
        '
        'EditConfig_1
        '
        resources.ApplyResources(Me.EditConfig_1, "EditConfig_1")
        Me.EditConfig_1.CName = "询问功率"
        Me.EditConfig_1.CNTScale = CType(1, Long)
        Me.EditConfig_1.CNumIncrement = 1
        Me.EditConfig_1.CNumMax = 60000
        Me.EditConfig_1.CNumMin = 0
        Me.EditConfig_1.CNumPoint = 0
        Me.EditConfig_1.CNumRightMove = CType(30, Long)
        Me.EditConfig_1.CRange = "(0-60000)kW"
        Me.EditConfig_1.CRangeRightMove = CType(35, Long)
        Me.EditConfig_1.CTrackMax = 60000
        Me.EditConfig_1.CTrackMin = 0
        Me.EditConfig_1.CUnit = "kW"
        Me.EditConfig_1.CValue = CType(50, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_1.Name = "EditConfig_1"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Name = "Label14"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Name = "Label13"
        '
        'cboStr_1e
        '
        resources.ApplyResources(Me.cboStr_1e, "cboStr_1e")
        Me.cboStr_1e.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_1e.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_1e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_1e.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_1e.Name = "cboStr_1e"
        '
        'cboStr_1
        '
        resources.ApplyResources(Me.cboStr_1, "cboStr_1")
        Me.cboStr_1.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_1.Name = "cboStr_1"
        '
        'EditConfig_26
        '
        resources.ApplyResources(Me.EditConfig_26, "EditConfig_26")
        Me.EditConfig_26.CName = "优先级"
        Me.EditConfig_26.CNTScale = CType(1, Long)
        Me.EditConfig_26.CNumIncrement = 1
        Me.EditConfig_26.CNumMax = 128
        Me.EditConfig_26.CNumMin = 0
        Me.EditConfig_26.CNumPoint = 0
        Me.EditConfig_26.CNumRightMove = CType(30, Long)
        Me.EditConfig_26.CRange = "(0-128)"
        Me.EditConfig_26.CRangeRightMove = CType(35, Long)
        Me.EditConfig_26.CTrackMax = 128
        Me.EditConfig_26.CTrackMin = 0
        Me.EditConfig_26.CUnit = ""
        Me.EditConfig_26.CValue = CType(50, Long)
        Me.EditConfig_26.CView = "CView"
        Me.EditConfig_26.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_26.Name = "EditConfig_26"
        '
        'EditConfig_25
        '
        resources.ApplyResources(Me.EditConfig_25, "EditConfig_25")
        Me.EditConfig_25.CName = "ID"
        Me.EditConfig_25.CNTScale = CType(1, Long)
        Me.EditConfig_25.CNumIncrement = 1
        Me.EditConfig_25.CNumMax = 128
        Me.EditConfig_25.CNumMin = 0
        Me.EditConfig_25.CNumPoint = 0
        Me.EditConfig_25.CNumRightMove = CType(30, Long)
        Me.EditConfig_25.CRange = "(0-128)"
        Me.EditConfig_25.CRangeRightMove = CType(35, Long)
        Me.EditConfig_25.CTrackMax = 128
        Me.EditConfig_25.CTrackMin = 0
        Me.EditConfig_25.CUnit = ""
        Me.EditConfig_25.CValue = CType(50, Long)
        Me.EditConfig_25.CView = "CView"
        Me.EditConfig_25.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_25.Name = "EditConfig_25"
        '
        'ComboBox9
        '
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Name = "ComboBox9"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Name = "Label9"
        '
        'EditConfig_21
        '
        resources.ApplyResources(Me.EditConfig_21, "EditConfig_21")
        Me.EditConfig_21.CName = "请求失败时间"
        Me.EditConfig_21.CNTScale = CType(1, Long)
        Me.EditConfig_21.CNumIncrement = 1
        Me.EditConfig_21.CNumMax = 3600
        Me.EditConfig_21.CNumMin = 0
        Me.EditConfig_21.CNumPoint = 0
        Me.EditConfig_21.CNumRightMove = CType(30, Long)
        Me.EditConfig_21.CRange = "(0-3600)s"
        Me.EditConfig_21.CRangeRightMove = CType(35, Long)
        Me.EditConfig_21.CTrackMax = 3600
        Me.EditConfig_21.CTrackMin = 0
        Me.EditConfig_21.CUnit = "s"
        Me.EditConfig_21.CValue = CType(50, Long)
        Me.EditConfig_21.CView = "CView"
        Me.EditConfig_21.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_21.Name = "EditConfig_21"
        '
        'EditConfig_5
        '
        resources.ApplyResources(Me.EditConfig_5, "EditConfig_5")
        Me.EditConfig_5.CName = "反馈失败时间"
        Me.EditConfig_5.CNTScale = CType(1, Long)
        Me.EditConfig_5.CNumIncrement = 1
        Me.EditConfig_5.CNumMax = 3600
        Me.EditConfig_5.CNumMin = 0
        Me.EditConfig_5.CNumPoint = 0
        Me.EditConfig_5.CNumRightMove = CType(30, Long)
        Me.EditConfig_5.CRange = "(0-3600)s"
        Me.EditConfig_5.CRangeRightMove = CType(35, Long)
        Me.EditConfig_5.CTrackMax = 3600
        Me.EditConfig_5.CTrackMin = 0
        Me.EditConfig_5.CUnit = "s"
        Me.EditConfig_5.CValue = CType(50, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_5.Name = "EditConfig_5"
        '
        'EditConfig_4
        '
        resources.ApplyResources(Me.EditConfig_4, "EditConfig_4")
        Me.EditConfig_4.CName = "应答时间"
        Me.EditConfig_4.CNTScale = CType(1, Long)
        Me.EditConfig_4.CNumIncrement = 1
        Me.EditConfig_4.CNumMax = 3600
        Me.EditConfig_4.CNumMin = 0
        Me.EditConfig_4.CNumPoint = 0
        Me.EditConfig_4.CNumRightMove = CType(30, Long)
        Me.EditConfig_4.CRange = "(0-3600)s"
        Me.EditConfig_4.CRangeRightMove = CType(35, Long)
        Me.EditConfig_4.CTrackMax = 3600
        Me.EditConfig_4.CTrackMin = 0
        Me.EditConfig_4.CUnit = "s"
        Me.EditConfig_4.CValue = CType(50, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_4.Name = "EditConfig_4"
        '
        'EditConfig_3
        '
        resources.ApplyResources(Me.EditConfig_3, "EditConfig_3")
        Me.EditConfig_3.CName = "稳定时间"
        Me.EditConfig_3.CNTScale = CType(1, Long)
        Me.EditConfig_3.CNumIncrement = 1
        Me.EditConfig_3.CNumMax = 3600
        Me.EditConfig_3.CNumMin = 0
        Me.EditConfig_3.CNumPoint = 0
        Me.EditConfig_3.CNumRightMove = CType(30, Long)
        Me.EditConfig_3.CRange = "(0-3600)s"
        Me.EditConfig_3.CRangeRightMove = CType(35, Long)
        Me.EditConfig_3.CTrackMax = 3600
        Me.EditConfig_3.CTrackMin = 0
        Me.EditConfig_3.CUnit = "s"
        Me.EditConfig_3.CValue = CType(50, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = UserControl.EditConfig_.CVType.CValue
        Me.EditConfig_3.Name = "EditConfig_3"
        '
        'EditConfig_2
        '
        resources.ApplyResources(Me.EditConfig_2, "EditConfig_2")
        Me.EditConfig_2.CName = "额定功率"
        Me.EditConfig_2.CNTScale = CType(1, Long)
        Me.EditConfig_2.CNumIncrement = 1
        Me.EditConfig_2.CNumMax = 60000
        Me.EditConfig_2.CNumMin = 0
        Me.EditConfig_2.CNumPoint = 0
        Me.EditConfig_2.CNumRightMove = CType(30, Long)
        Me.EditConfig_2.CRange = "(0-60000)kW"
        Me.EditConfig_2.CRangeRightMove = CType(35, Long)
        Me.EditConfig_2.CTrackMax = 60000
        Me.EditConfig_2.CTrackMin = 0
        Me.EditConfig_2.CUnit = "kW"
        Me.EditConfig_2.CValue = CType(50, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = UserControl.EditConfig_.CVType.CTextBox
        Me.EditConfig_2.Name = "EditConfig_2"
        '
        'ComboBox1
        '
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Name = "Label1"
        '
        'ComboBox3
        '
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Name = "Label3"
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Name = "Panel3"
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Controls.Add(Me.CheckBox3)
        Me.Panel8.Controls.Add(Me.CheckBox1)
        Me.Panel8.Controls.Add(Me.CheckBox5)
        Me.Panel8.Controls.Add(Me.CheckBox19)
        Me.Panel8.Name = "Panel8"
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
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Controls.Add(Me.CheckBox4)
        Me.Panel7.Controls.Add(Me.CheckBox2)
        Me.Panel7.Controls.Add(Me.CheckBox20)
        Me.Panel7.Controls.Add(Me.CheckBox6)
        Me.Panel7.Name = "Panel7"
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
        'CheckBox20
        '
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Frm_ReLoad
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel9)
        Me.Name = "Frm_ReLoad"
        Me.Panel9.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox12 As UserControl.MyCombobox
    Friend WithEvents EditConfig_16 As UserControl.EditConfig_
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_17 As UserControl.EditConfig_
    Friend WithEvents EditConfig_24 As UserControl.EditConfig_
    Friend WithEvents EditConfig_18 As UserControl.EditConfig_
    Friend WithEvents EditConfig_19 As UserControl.EditConfig_
    Friend WithEvents ComboBox7 As UserControl.MyCombobox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As UserControl.MyCombobox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox11 As UserControl.MyCombobox
    Friend WithEvents EditConfig_11 As UserControl.EditConfig_
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_12 As UserControl.EditConfig_
    Friend WithEvents EditConfig_23 As UserControl.EditConfig_
    Friend WithEvents EditConfig_13 As UserControl.EditConfig_
    Friend WithEvents EditConfig_14 As UserControl.EditConfig_
    Friend WithEvents ComboBox5 As UserControl.MyCombobox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As UserControl.MyCombobox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox10 As UserControl.MyCombobox
    Friend WithEvents EditConfig_6 As UserControl.EditConfig_
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_7 As UserControl.EditConfig_
    Friend WithEvents EditConfig_22 As UserControl.EditConfig_
    Friend WithEvents EditConfig_8 As UserControl.EditConfig_
    Friend WithEvents EditConfig_9 As UserControl.EditConfig_
    Friend WithEvents ComboBox2 As UserControl.MyCombobox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As UserControl.MyCombobox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox9 As UserControl.MyCombobox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_21 As UserControl.EditConfig_
    Friend WithEvents EditConfig_5 As UserControl.EditConfig_
    Friend WithEvents EditConfig_4 As UserControl.EditConfig_
    Friend WithEvents EditConfig_3 As UserControl.EditConfig_
    Friend WithEvents EditConfig_2 As UserControl.EditConfig_
    Friend WithEvents ComboBox1 As UserControl.MyCombobox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As UserControl.MyCombobox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_26 As UserControl.EditConfig_
    Friend WithEvents EditConfig_25 As UserControl.EditConfig_
    Friend WithEvents EditConfig_31 As UserControl.EditConfig_
    Friend WithEvents EditConfig_32 As UserControl.EditConfig_
    Friend WithEvents EditConfig_29 As UserControl.EditConfig_
    Friend WithEvents EditConfig_30 As UserControl.EditConfig_
    Friend WithEvents EditConfig_27 As UserControl.EditConfig_
    Friend WithEvents EditConfig_28 As UserControl.EditConfig_
    Public WithEvents cboStr_4e As UserControl.MyCombobox
    Public WithEvents cboStr_4 As UserControl.MyCombobox
    Public WithEvents cboStr_3e As UserControl.MyCombobox
    Public WithEvents cboStr_3 As UserControl.MyCombobox
    Public WithEvents cboStr_2e As UserControl.MyCombobox
    Public WithEvents cboStr_2 As UserControl.MyCombobox
    Public WithEvents cboStr_1e As UserControl.MyCombobox
    Public WithEvents cboStr_1 As UserControl.MyCombobox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_15 As UserControl.EditConfig_
    Friend WithEvents EditConfig_10 As UserControl.EditConfig_
    Friend WithEvents EditConfig_1 As UserControl.EditConfig_
    Friend WithEvents EditConfig_20 As UserControl.EditConfig_
End Class
