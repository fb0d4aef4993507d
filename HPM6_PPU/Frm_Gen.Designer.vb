<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Gen
    Inherits System.Windows.Forms.Form

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Gen))
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.CheckBox66 = New System.Windows.Forms.CheckBox
        Me.CheckBox64 = New System.Windows.Forms.CheckBox
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox55 = New System.Windows.Forms.CheckBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox53 = New System.Windows.Forms.CheckBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.CheckBox65 = New System.Windows.Forms.CheckBox
        Me.CheckBox63 = New System.Windows.Forms.CheckBox
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.CheckBox56 = New System.Windows.Forms.CheckBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.CheckBox54 = New System.Windows.Forms.CheckBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.CheckBox60 = New System.Windows.Forms.CheckBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.EditConfig_27 = New UserControl.EditConfig_
        Me.ComboBox17 = New UserControl.MyCombobox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboBox18 = New UserControl.MyCombobox
        Me.Label18 = New System.Windows.Forms.Label
        Me.EditConfig_28 = New UserControl.EditConfig_
        Me.CheckBox61 = New System.Windows.Forms.CheckBox
        Me.CheckBox62 = New System.Windows.Forms.CheckBox
        Me.EditConfig_29 = New UserControl.EditConfig_
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.CheckBox57 = New System.Windows.Forms.CheckBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.EditConfig_24 = New UserControl.EditConfig_
        Me.ComboBox15 = New UserControl.MyCombobox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ComboBox16 = New UserControl.MyCombobox
        Me.Label16 = New System.Windows.Forms.Label
        Me.EditConfig_25 = New UserControl.EditConfig_
        Me.CheckBox58 = New System.Windows.Forms.CheckBox
        Me.CheckBox59 = New System.Windows.Forms.CheckBox
        Me.EditConfig_26 = New UserControl.EditConfig_
        Me.EditConfig_23 = New UserControl.EditConfig_
        Me.EditConfig_22 = New UserControl.EditConfig_
        Me.EditConfig_21 = New UserControl.EditConfig_
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.EditConfig_18 = New UserControl.EditConfig_
        Me.ComboBox13 = New UserControl.MyCombobox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ComboBox14 = New UserControl.MyCombobox
        Me.Label14 = New System.Windows.Forms.Label
        Me.EditConfig_19 = New UserControl.EditConfig_
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.EditConfig_20 = New UserControl.EditConfig_
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.EditConfig_1 = New UserControl.EditConfig_
        Me.ComboBox11 = New UserControl.MyCombobox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBox12 = New UserControl.MyCombobox
        Me.Label12 = New System.Windows.Forms.Label
        Me.EditConfig_15 = New UserControl.EditConfig_
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.EditConfig_16 = New UserControl.EditConfig_
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ComboBox9 = New UserControl.MyCombobox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox10 = New UserControl.MyCombobox
        Me.Label10 = New System.Windows.Forms.Label
        Me.EditConfig_17 = New UserControl.EditConfig_
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.ComboBox1 = New UserControl.MyCombobox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox2 = New UserControl.MyCombobox
        Me.Label2 = New System.Windows.Forms.Label
        Me.EditConfig_3 = New UserControl.EditConfig_
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.EditConfig_12 = New UserControl.EditConfig_
        Me.ComboBox7 = New UserControl.MyCombobox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox8 = New UserControl.MyCombobox
        Me.Label8 = New System.Windows.Forms.Label
        Me.EditConfig_13 = New UserControl.EditConfig_
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.EditConfig_14 = New UserControl.EditConfig_
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.EditConfig_2 = New UserControl.EditConfig_
        Me.ComboBox5 = New UserControl.MyCombobox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox6 = New UserControl.MyCombobox
        Me.Label6 = New System.Windows.Forms.Label
        Me.EditConfig_10 = New UserControl.EditConfig_
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.EditConfig_11 = New UserControl.EditConfig_
        Me.ComboBox4 = New UserControl.MyCombobox
        Me.Label4 = New System.Windows.Forms.Label
        Me.EditConfig_9 = New UserControl.EditConfig_
        Me.EditConfig_6 = New UserControl.EditConfig_
        Me.EditConfig_5 = New UserControl.EditConfig_
        Me.EditConfig_4 = New UserControl.EditConfig_
        Me.ComboBox3 = New UserControl.MyCombobox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.EditConfig_7 = New UserControl.EditConfig_
        Me.EditConfig_8 = New UserControl.EditConfig_
        Me.EditConfig_0 = New UserControl.EditConfig_
        Me.Panel12.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel12
        '
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Controls.Add(Me.Panel2)
        Me.Panel12.Controls.Add(Me.Panel1)
        Me.Panel12.Name = "Panel12"
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.Panel11)
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Name = "Panel2"
        '
        'Panel11
        '
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Controls.Add(Me.CheckBox66)
        Me.Panel11.Controls.Add(Me.CheckBox64)
        Me.Panel11.Controls.Add(Me.CheckBox49)
        Me.Panel11.Controls.Add(Me.CheckBox55)
        Me.Panel11.Controls.Add(Me.CheckBox47)
        Me.Panel11.Controls.Add(Me.CheckBox53)
        Me.Panel11.Controls.Add(Me.CheckBox51)
        Me.Panel11.Controls.Add(Me.CheckBox37)
        Me.Panel11.Controls.Add(Me.CheckBox35)
        Me.Panel11.Controls.Add(Me.CheckBox33)
        Me.Panel11.Controls.Add(Me.CheckBox39)
        Me.Panel11.Controls.Add(Me.CheckBox31)
        Me.Panel11.Controls.Add(Me.CheckBox29)
        Me.Panel11.Controls.Add(Me.CheckBox27)
        Me.Panel11.Controls.Add(Me.CheckBox25)
        Me.Panel11.Controls.Add(Me.CheckBox23)
        Me.Panel11.Controls.Add(Me.CheckBox21)
        Me.Panel11.Controls.Add(Me.CheckBox17)
        Me.Panel11.Controls.Add(Me.CheckBox15)
        Me.Panel11.Controls.Add(Me.CheckBox19)
        Me.Panel11.Name = "Panel11"
        '
        'CheckBox66
        '
        resources.ApplyResources(Me.CheckBox66, "CheckBox66")
        Me.CheckBox66.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        resources.ApplyResources(Me.CheckBox64, "CheckBox64")
        Me.CheckBox64.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        resources.ApplyResources(Me.CheckBox49, "CheckBox49")
        Me.CheckBox49.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        resources.ApplyResources(Me.CheckBox55, "CheckBox55")
        Me.CheckBox55.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        resources.ApplyResources(Me.CheckBox47, "CheckBox47")
        Me.CheckBox47.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        resources.ApplyResources(Me.CheckBox53, "CheckBox53")
        Me.CheckBox53.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        resources.ApplyResources(Me.CheckBox51, "CheckBox51")
        Me.CheckBox51.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        resources.ApplyResources(Me.CheckBox37, "CheckBox37")
        Me.CheckBox37.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        resources.ApplyResources(Me.CheckBox39, "CheckBox39")
        Me.CheckBox39.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        resources.ApplyResources(Me.CheckBox17, "CheckBox17")
        Me.CheckBox17.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Controls.Add(Me.CheckBox65)
        Me.Panel10.Controls.Add(Me.CheckBox63)
        Me.Panel10.Controls.Add(Me.CheckBox50)
        Me.Panel10.Controls.Add(Me.CheckBox56)
        Me.Panel10.Controls.Add(Me.CheckBox48)
        Me.Panel10.Controls.Add(Me.CheckBox54)
        Me.Panel10.Controls.Add(Me.CheckBox52)
        Me.Panel10.Controls.Add(Me.CheckBox38)
        Me.Panel10.Controls.Add(Me.CheckBox36)
        Me.Panel10.Controls.Add(Me.CheckBox34)
        Me.Panel10.Controls.Add(Me.CheckBox32)
        Me.Panel10.Controls.Add(Me.CheckBox40)
        Me.Panel10.Controls.Add(Me.CheckBox30)
        Me.Panel10.Controls.Add(Me.CheckBox28)
        Me.Panel10.Controls.Add(Me.CheckBox26)
        Me.Panel10.Controls.Add(Me.CheckBox24)
        Me.Panel10.Controls.Add(Me.CheckBox22)
        Me.Panel10.Controls.Add(Me.CheckBox18)
        Me.Panel10.Controls.Add(Me.CheckBox16)
        Me.Panel10.Controls.Add(Me.CheckBox20)
        Me.Panel10.Name = "Panel10"
        '
        'CheckBox65
        '
        resources.ApplyResources(Me.CheckBox65, "CheckBox65")
        Me.CheckBox65.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        resources.ApplyResources(Me.CheckBox63, "CheckBox63")
        Me.CheckBox63.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        resources.ApplyResources(Me.CheckBox50, "CheckBox50")
        Me.CheckBox50.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        resources.ApplyResources(Me.CheckBox56, "CheckBox56")
        Me.CheckBox56.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        resources.ApplyResources(Me.CheckBox48, "CheckBox48")
        Me.CheckBox48.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        resources.ApplyResources(Me.CheckBox54, "CheckBox54")
        Me.CheckBox54.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        resources.ApplyResources(Me.CheckBox52, "CheckBox52")
        Me.CheckBox52.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        resources.ApplyResources(Me.CheckBox38, "CheckBox38")
        Me.CheckBox38.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        resources.ApplyResources(Me.CheckBox34, "CheckBox34")
        Me.CheckBox34.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        resources.ApplyResources(Me.CheckBox40, "CheckBox40")
        Me.CheckBox40.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        resources.ApplyResources(Me.CheckBox26, "CheckBox26")
        Me.CheckBox26.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        resources.ApplyResources(Me.CheckBox18, "CheckBox18")
        Me.CheckBox18.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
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
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.GroupBox10)
        Me.GroupBox3.Controls.Add(Me.GroupBox9)
        Me.GroupBox3.Controls.Add(Me.EditConfig_23)
        Me.GroupBox3.Controls.Add(Me.EditConfig_22)
        Me.GroupBox3.Controls.Add(Me.EditConfig_21)
        Me.GroupBox3.Controls.Add(Me.GroupBox8)
        Me.GroupBox3.Controls.Add(Me.GroupBox7)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.GroupBox1)
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.ComboBox4)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.EditConfig_9)
        Me.GroupBox3.Controls.Add(Me.EditConfig_6)
        Me.GroupBox3.Controls.Add(Me.EditConfig_5)
        Me.GroupBox3.Controls.Add(Me.EditConfig_4)
        Me.GroupBox3.Controls.Add(Me.ComboBox3)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.EditConfig_0)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Controls.Add(Me.CheckBox60)
        Me.GroupBox10.Controls.Add(Me.Panel14)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'CheckBox60
        '
        resources.ApplyResources(Me.CheckBox60, "CheckBox60")
        Me.CheckBox60.Checked = True
        Me.CheckBox60.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox60.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.Controls.Add(Me.EditConfig_27)
        Me.Panel14.Controls.Add(Me.ComboBox17)
        Me.Panel14.Controls.Add(Me.Label17)
        Me.Panel14.Controls.Add(Me.ComboBox18)
        Me.Panel14.Controls.Add(Me.Label18)
        Me.Panel14.Controls.Add(Me.EditConfig_28)
        Me.Panel14.Controls.Add(Me.CheckBox61)
        Me.Panel14.Controls.Add(Me.CheckBox62)
        Me.Panel14.Controls.Add(Me.EditConfig_29)
        Me.Panel14.Name = "Panel14"
        '
        'EditConfig_27
        '
        resources.ApplyResources(Me.EditConfig_27, "EditConfig_27")
        Me.EditConfig_27.CName = "返回值"
        Me.EditConfig_27.CNTScale = CType(10, Long)
        Me.EditConfig_27.CNumIncrement = 0.1
        Me.EditConfig_27.CNumMax = 200
        Me.EditConfig_27.CNumMin = 0
        Me.EditConfig_27.CNumPoint = 1
        Me.EditConfig_27.CNumRightMove = CType(10, Long)
        Me.EditConfig_27.CRange = "(0-200.0)%"
        Me.EditConfig_27.CRangeRightMove = CType(30, Long)
        Me.EditConfig_27.CTrackMax = CType(2000, Long)
        Me.EditConfig_27.CTrackMin = CType(0, Long)
        Me.EditConfig_27.CUnit = "%"
        Me.EditConfig_27.CValue = CType(60, Long)
        Me.EditConfig_27.CView = "CView"
        Me.EditConfig_27.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_27.Name = "EditConfig_27"
        '
        'ComboBox17
        '
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Name = "ComboBox17"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Name = "Label17"
        '
        'ComboBox18
        '
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Name = "ComboBox18"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Name = "Label18"
        '
        'EditConfig_28
        '
        resources.ApplyResources(Me.EditConfig_28, "EditConfig_28")
        Me.EditConfig_28.CName = "延时"
        Me.EditConfig_28.CNTScale = CType(10, Long)
        Me.EditConfig_28.CNumIncrement = 0.1
        Me.EditConfig_28.CNumMax = 3600
        Me.EditConfig_28.CNumMin = 0.1
        Me.EditConfig_28.CNumPoint = 1
        Me.EditConfig_28.CNumRightMove = CType(10, Long)
        Me.EditConfig_28.CRange = "(0.1-3600.0)s"
        Me.EditConfig_28.CRangeRightMove = CType(30, Long)
        Me.EditConfig_28.CTrackMax = CType(36000, Long)
        Me.EditConfig_28.CTrackMin = CType(1, Long)
        Me.EditConfig_28.CUnit = "s"
        Me.EditConfig_28.CValue = CType(30, Long)
        Me.EditConfig_28.CView = "CView"
        Me.EditConfig_28.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_28.Name = "EditConfig_28"
        '
        'CheckBox61
        '
        resources.ApplyResources(Me.CheckBox61, "CheckBox61")
        Me.CheckBox61.ForeColor = System.Drawing.Color.Black
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        resources.ApplyResources(Me.CheckBox62, "CheckBox62")
        Me.CheckBox62.ForeColor = System.Drawing.Color.Black
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'EditConfig_29
        '
        resources.ApplyResources(Me.EditConfig_29, "EditConfig_29")
        Me.EditConfig_29.CName = "阈值"
        Me.EditConfig_29.CNTScale = CType(10, Long)
        Me.EditConfig_29.CNumIncrement = 0.1
        Me.EditConfig_29.CNumMax = 200
        Me.EditConfig_29.CNumMin = 0
        Me.EditConfig_29.CNumPoint = 1
        Me.EditConfig_29.CNumRightMove = CType(10, Long)
        Me.EditConfig_29.CRange = "(0-200.0)%"
        Me.EditConfig_29.CRangeRightMove = CType(30, Long)
        Me.EditConfig_29.CTrackMax = CType(2000, Long)
        Me.EditConfig_29.CTrackMin = CType(0, Long)
        Me.EditConfig_29.CUnit = "%"
        Me.EditConfig_29.CValue = CType(60, Long)
        Me.EditConfig_29.CView = "CView"
        Me.EditConfig_29.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_29.Name = "EditConfig_29"
        '
        'GroupBox9
        '
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Controls.Add(Me.CheckBox57)
        Me.GroupBox9.Controls.Add(Me.Panel13)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'CheckBox57
        '
        resources.ApplyResources(Me.CheckBox57, "CheckBox57")
        Me.CheckBox57.Checked = True
        Me.CheckBox57.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox57.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Controls.Add(Me.EditConfig_24)
        Me.Panel13.Controls.Add(Me.ComboBox15)
        Me.Panel13.Controls.Add(Me.Label15)
        Me.Panel13.Controls.Add(Me.ComboBox16)
        Me.Panel13.Controls.Add(Me.Label16)
        Me.Panel13.Controls.Add(Me.EditConfig_25)
        Me.Panel13.Controls.Add(Me.CheckBox58)
        Me.Panel13.Controls.Add(Me.CheckBox59)
        Me.Panel13.Controls.Add(Me.EditConfig_26)
        Me.Panel13.Name = "Panel13"
        '
        'EditConfig_24
        '
        resources.ApplyResources(Me.EditConfig_24, "EditConfig_24")
        Me.EditConfig_24.CName = "返回值"
        Me.EditConfig_24.CNTScale = CType(10, Long)
        Me.EditConfig_24.CNumIncrement = 0.1
        Me.EditConfig_24.CNumMax = 200
        Me.EditConfig_24.CNumMin = 0
        Me.EditConfig_24.CNumPoint = 1
        Me.EditConfig_24.CNumRightMove = CType(10, Long)
        Me.EditConfig_24.CRange = "(0-200.0)%"
        Me.EditConfig_24.CRangeRightMove = CType(30, Long)
        Me.EditConfig_24.CTrackMax = CType(2000, Long)
        Me.EditConfig_24.CTrackMin = CType(0, Long)
        Me.EditConfig_24.CUnit = "%"
        Me.EditConfig_24.CValue = CType(60, Long)
        Me.EditConfig_24.CView = "CView"
        Me.EditConfig_24.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_24.Name = "EditConfig_24"
        '
        'ComboBox15
        '
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Name = "ComboBox15"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Name = "Label15"
        '
        'ComboBox16
        '
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Name = "ComboBox16"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Name = "Label16"
        '
        'EditConfig_25
        '
        resources.ApplyResources(Me.EditConfig_25, "EditConfig_25")
        Me.EditConfig_25.CName = "延时"
        Me.EditConfig_25.CNTScale = CType(10, Long)
        Me.EditConfig_25.CNumIncrement = 0.1
        Me.EditConfig_25.CNumMax = 3600
        Me.EditConfig_25.CNumMin = 0.1
        Me.EditConfig_25.CNumPoint = 1
        Me.EditConfig_25.CNumRightMove = CType(10, Long)
        Me.EditConfig_25.CRange = "(0.1-3600.0)s"
        Me.EditConfig_25.CRangeRightMove = CType(30, Long)
        Me.EditConfig_25.CTrackMax = CType(36000, Long)
        Me.EditConfig_25.CTrackMin = CType(1, Long)
        Me.EditConfig_25.CUnit = "s"
        Me.EditConfig_25.CValue = CType(30, Long)
        Me.EditConfig_25.CView = "CView"
        Me.EditConfig_25.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_25.Name = "EditConfig_25"
        '
        'CheckBox58
        '
        resources.ApplyResources(Me.CheckBox58, "CheckBox58")
        Me.CheckBox58.ForeColor = System.Drawing.Color.Black
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        resources.ApplyResources(Me.CheckBox59, "CheckBox59")
        Me.CheckBox59.ForeColor = System.Drawing.Color.Black
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'EditConfig_26
        '
        resources.ApplyResources(Me.EditConfig_26, "EditConfig_26")
        Me.EditConfig_26.CName = "阈值"
        Me.EditConfig_26.CNTScale = CType(10, Long)
        Me.EditConfig_26.CNumIncrement = 0.1
        Me.EditConfig_26.CNumMax = 200
        Me.EditConfig_26.CNumMin = 0
        Me.EditConfig_26.CNumPoint = 1
        Me.EditConfig_26.CNumRightMove = CType(10, Long)
        Me.EditConfig_26.CRange = "(0-200.0)%"
        Me.EditConfig_26.CRangeRightMove = CType(30, Long)
        Me.EditConfig_26.CTrackMax = CType(2000, Long)
        Me.EditConfig_26.CTrackMin = CType(0, Long)
        Me.EditConfig_26.CUnit = "%"
        Me.EditConfig_26.CValue = CType(60, Long)
        Me.EditConfig_26.CView = "CView"
        Me.EditConfig_26.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_26.Name = "EditConfig_26"
        '
        'EditConfig_23
        '
        resources.ApplyResources(Me.EditConfig_23, "EditConfig_23")
        Me.EditConfig_23.CName = "起动成功频率"
        Me.EditConfig_23.CNTScale = CType(10, Long)
        Me.EditConfig_23.CNumIncrement = 0.1
        Me.EditConfig_23.CNumMax = 200
        Me.EditConfig_23.CNumMin = 0
        Me.EditConfig_23.CNumPoint = 1
        Me.EditConfig_23.CNumRightMove = CType(10, Long)
        Me.EditConfig_23.CRange = "(0-200.0)%"
        Me.EditConfig_23.CRangeRightMove = CType(30, Long)
        Me.EditConfig_23.CTrackMax = CType(2000, Long)
        Me.EditConfig_23.CTrackMin = CType(0, Long)
        Me.EditConfig_23.CUnit = "%"
        Me.EditConfig_23.CValue = CType(750, Long)
        Me.EditConfig_23.CView = "CView"
        Me.EditConfig_23.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_23.Name = "EditConfig_23"
        '
        'EditConfig_22
        '
        resources.ApplyResources(Me.EditConfig_22, "EditConfig_22")
        Me.EditConfig_22.CName = "最大带载频率"
        Me.EditConfig_22.CNTScale = CType(10, Long)
        Me.EditConfig_22.CNumIncrement = 0.1
        Me.EditConfig_22.CNumMax = 200
        Me.EditConfig_22.CNumMin = 0
        Me.EditConfig_22.CNumPoint = 1
        Me.EditConfig_22.CNumRightMove = CType(10, Long)
        Me.EditConfig_22.CRange = "(0-200.0)%"
        Me.EditConfig_22.CRangeRightMove = CType(30, Long)
        Me.EditConfig_22.CTrackMax = CType(2000, Long)
        Me.EditConfig_22.CTrackMin = CType(0, Long)
        Me.EditConfig_22.CUnit = "%"
        Me.EditConfig_22.CValue = CType(750, Long)
        Me.EditConfig_22.CView = "CView"
        Me.EditConfig_22.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_22.Name = "EditConfig_22"
        '
        'EditConfig_21
        '
        resources.ApplyResources(Me.EditConfig_21, "EditConfig_21")
        Me.EditConfig_21.CName = "最大带载电压"
        Me.EditConfig_21.CNTScale = CType(10, Long)
        Me.EditConfig_21.CNumIncrement = 0.1
        Me.EditConfig_21.CNumMax = 200
        Me.EditConfig_21.CNumMin = 0
        Me.EditConfig_21.CNumPoint = 1
        Me.EditConfig_21.CNumRightMove = CType(10, Long)
        Me.EditConfig_21.CRange = "(0-200.0)%"
        Me.EditConfig_21.CRangeRightMove = CType(30, Long)
        Me.EditConfig_21.CTrackMax = CType(2000, Long)
        Me.EditConfig_21.CTrackMin = CType(0, Long)
        Me.EditConfig_21.CUnit = "%"
        Me.EditConfig_21.CValue = CType(30, Long)
        Me.EditConfig_21.CView = "CView"
        Me.EditConfig_21.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_21.Name = "EditConfig_21"
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Controls.Add(Me.CheckBox44)
        Me.GroupBox8.Controls.Add(Me.Panel9)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'CheckBox44
        '
        resources.ApplyResources(Me.CheckBox44, "CheckBox44")
        Me.CheckBox44.Checked = True
        Me.CheckBox44.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox44.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Controls.Add(Me.EditConfig_18)
        Me.Panel9.Controls.Add(Me.ComboBox13)
        Me.Panel9.Controls.Add(Me.Label13)
        Me.Panel9.Controls.Add(Me.ComboBox14)
        Me.Panel9.Controls.Add(Me.Label14)
        Me.Panel9.Controls.Add(Me.EditConfig_19)
        Me.Panel9.Controls.Add(Me.CheckBox45)
        Me.Panel9.Controls.Add(Me.CheckBox46)
        Me.Panel9.Controls.Add(Me.EditConfig_20)
        Me.Panel9.Name = "Panel9"
        '
        'EditConfig_18
        '
        resources.ApplyResources(Me.EditConfig_18, "EditConfig_18")
        Me.EditConfig_18.CName = "返回值"
        Me.EditConfig_18.CNTScale = CType(10, Long)
        Me.EditConfig_18.CNumIncrement = 0.1
        Me.EditConfig_18.CNumMax = 200
        Me.EditConfig_18.CNumMin = 0
        Me.EditConfig_18.CNumPoint = 1
        Me.EditConfig_18.CNumRightMove = CType(10, Long)
        Me.EditConfig_18.CRange = "(0-200.0)%"
        Me.EditConfig_18.CRangeRightMove = CType(30, Long)
        Me.EditConfig_18.CTrackMax = CType(2000, Long)
        Me.EditConfig_18.CTrackMin = CType(0, Long)
        Me.EditConfig_18.CUnit = "%"
        Me.EditConfig_18.CValue = CType(60, Long)
        Me.EditConfig_18.CView = "CView"
        Me.EditConfig_18.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_18.Name = "EditConfig_18"
        '
        'ComboBox13
        '
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Name = "ComboBox13"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Name = "Label13"
        '
        'ComboBox14
        '
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Name = "ComboBox14"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Name = "Label14"
        '
        'EditConfig_19
        '
        resources.ApplyResources(Me.EditConfig_19, "EditConfig_19")
        Me.EditConfig_19.CName = "延时"
        Me.EditConfig_19.CNTScale = CType(10, Long)
        Me.EditConfig_19.CNumIncrement = 0.1
        Me.EditConfig_19.CNumMax = 3600
        Me.EditConfig_19.CNumMin = 0.1
        Me.EditConfig_19.CNumPoint = 1
        Me.EditConfig_19.CNumRightMove = CType(10, Long)
        Me.EditConfig_19.CRange = "(0.1-3600.0)s"
        Me.EditConfig_19.CRangeRightMove = CType(30, Long)
        Me.EditConfig_19.CTrackMax = CType(36000, Long)
        Me.EditConfig_19.CTrackMin = CType(1, Long)
        Me.EditConfig_19.CUnit = "s"
        Me.EditConfig_19.CValue = CType(30, Long)
        Me.EditConfig_19.CView = "CView"
        Me.EditConfig_19.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_19.Name = "EditConfig_19"
        '
        'CheckBox45
        '
        resources.ApplyResources(Me.CheckBox45, "CheckBox45")
        Me.CheckBox45.ForeColor = System.Drawing.Color.Black
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        resources.ApplyResources(Me.CheckBox46, "CheckBox46")
        Me.CheckBox46.ForeColor = System.Drawing.Color.Black
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'EditConfig_20
        '
        resources.ApplyResources(Me.EditConfig_20, "EditConfig_20")
        Me.EditConfig_20.CName = "阈值"
        Me.EditConfig_20.CNTScale = CType(10, Long)
        Me.EditConfig_20.CNumIncrement = 0.1
        Me.EditConfig_20.CNumMax = 200
        Me.EditConfig_20.CNumMin = 0
        Me.EditConfig_20.CNumPoint = 1
        Me.EditConfig_20.CNumRightMove = CType(10, Long)
        Me.EditConfig_20.CRange = "(0-200.0)%"
        Me.EditConfig_20.CRangeRightMove = CType(30, Long)
        Me.EditConfig_20.CTrackMax = CType(2000, Long)
        Me.EditConfig_20.CTrackMin = CType(0, Long)
        Me.EditConfig_20.CUnit = "%"
        Me.EditConfig_20.CValue = CType(60, Long)
        Me.EditConfig_20.CView = "CView"
        Me.EditConfig_20.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_20.Name = "EditConfig_20"
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.CheckBox41)
        Me.GroupBox7.Controls.Add(Me.Panel8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'CheckBox41
        '
        resources.ApplyResources(Me.CheckBox41, "CheckBox41")
        Me.CheckBox41.Checked = True
        Me.CheckBox41.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox41.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Controls.Add(Me.EditConfig_1)
        Me.Panel8.Controls.Add(Me.ComboBox11)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Controls.Add(Me.ComboBox12)
        Me.Panel8.Controls.Add(Me.Label12)
        Me.Panel8.Controls.Add(Me.EditConfig_15)
        Me.Panel8.Controls.Add(Me.CheckBox42)
        Me.Panel8.Controls.Add(Me.CheckBox43)
        Me.Panel8.Controls.Add(Me.EditConfig_16)
        Me.Panel8.Name = "Panel8"
        '
        'EditConfig_1
        '
        resources.ApplyResources(Me.EditConfig_1, "EditConfig_1")
        Me.EditConfig_1.CName = "返回值"
        Me.EditConfig_1.CNTScale = CType(10, Long)
        Me.EditConfig_1.CNumIncrement = 0.1
        Me.EditConfig_1.CNumMax = 200
        Me.EditConfig_1.CNumMin = 0
        Me.EditConfig_1.CNumPoint = 1
        Me.EditConfig_1.CNumRightMove = CType(10, Long)
        Me.EditConfig_1.CRange = "(0-200.0)%"
        Me.EditConfig_1.CRangeRightMove = CType(30, Long)
        Me.EditConfig_1.CTrackMax = CType(2000, Long)
        Me.EditConfig_1.CTrackMin = CType(0, Long)
        Me.EditConfig_1.CUnit = "%"
        Me.EditConfig_1.CValue = CType(60, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_1.Name = "EditConfig_1"
        '
        'ComboBox11
        '
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Name = "ComboBox11"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Name = "Label11"
        '
        'ComboBox12
        '
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Name = "ComboBox12"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Name = "Label12"
        '
        'EditConfig_15
        '
        resources.ApplyResources(Me.EditConfig_15, "EditConfig_15")
        Me.EditConfig_15.CName = "延时"
        Me.EditConfig_15.CNTScale = CType(10, Long)
        Me.EditConfig_15.CNumIncrement = 0.1
        Me.EditConfig_15.CNumMax = 3600
        Me.EditConfig_15.CNumMin = 0.1
        Me.EditConfig_15.CNumPoint = 1
        Me.EditConfig_15.CNumRightMove = CType(10, Long)
        Me.EditConfig_15.CRange = "(0.1-3600.0)s"
        Me.EditConfig_15.CRangeRightMove = CType(30, Long)
        Me.EditConfig_15.CTrackMax = CType(36000, Long)
        Me.EditConfig_15.CTrackMin = CType(1, Long)
        Me.EditConfig_15.CUnit = "s"
        Me.EditConfig_15.CValue = CType(30, Long)
        Me.EditConfig_15.CView = "CView"
        Me.EditConfig_15.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_15.Name = "EditConfig_15"
        '
        'CheckBox42
        '
        resources.ApplyResources(Me.CheckBox42, "CheckBox42")
        Me.CheckBox42.ForeColor = System.Drawing.Color.Black
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        resources.ApplyResources(Me.CheckBox43, "CheckBox43")
        Me.CheckBox43.ForeColor = System.Drawing.Color.Black
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'EditConfig_16
        '
        resources.ApplyResources(Me.EditConfig_16, "EditConfig_16")
        Me.EditConfig_16.CName = "阈值"
        Me.EditConfig_16.CNTScale = CType(10, Long)
        Me.EditConfig_16.CNumIncrement = 0.1
        Me.EditConfig_16.CNumMax = 200
        Me.EditConfig_16.CNumMin = 0
        Me.EditConfig_16.CNumPoint = 1
        Me.EditConfig_16.CNumRightMove = CType(10, Long)
        Me.EditConfig_16.CRange = "(0-200.0)%"
        Me.EditConfig_16.CRangeRightMove = CType(30, Long)
        Me.EditConfig_16.CTrackMax = CType(2000, Long)
        Me.EditConfig_16.CTrackMin = CType(0, Long)
        Me.EditConfig_16.CUnit = "%"
        Me.EditConfig_16.CValue = CType(60, Long)
        Me.EditConfig_16.CView = "CView"
        Me.EditConfig_16.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_16.Name = "EditConfig_16"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.ComboBox9)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.ComboBox10)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.EditConfig_17)
        Me.Panel5.Controls.Add(Me.CheckBox13)
        Me.Panel5.Controls.Add(Me.CheckBox14)
        Me.Panel5.Name = "Panel5"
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
        'ComboBox10
        '
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Name = "ComboBox10"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Name = "Label10"
        '
        'EditConfig_17
        '
        resources.ApplyResources(Me.EditConfig_17, "EditConfig_17")
        Me.EditConfig_17.CName = "延时"
        Me.EditConfig_17.CNTScale = CType(10, Long)
        Me.EditConfig_17.CNumIncrement = 0.1
        Me.EditConfig_17.CNumMax = 3600
        Me.EditConfig_17.CNumMin = 0.1
        Me.EditConfig_17.CNumPoint = 1
        Me.EditConfig_17.CNumRightMove = CType(10, Long)
        Me.EditConfig_17.CRange = "(0.1-3600.0)s"
        Me.EditConfig_17.CRangeRightMove = CType(30, Long)
        Me.EditConfig_17.CTrackMax = CType(36000, Long)
        Me.EditConfig_17.CTrackMin = CType(1, Long)
        Me.EditConfig_17.CUnit = "s"
        Me.EditConfig_17.CValue = CType(30, Long)
        Me.EditConfig_17.CView = "CView"
        Me.EditConfig_17.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_17.Name = "EditConfig_17"
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.ForeColor = System.Drawing.Color.Black
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.ForeColor = System.Drawing.Color.Black
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.ComboBox2)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.EditConfig_3)
        Me.Panel4.Controls.Add(Me.CheckBox2)
        Me.Panel4.Controls.Add(Me.CheckBox11)
        Me.Panel4.Name = "Panel4"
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
        'EditConfig_3
        '
        resources.ApplyResources(Me.EditConfig_3, "EditConfig_3")
        Me.EditConfig_3.CName = "延时"
        Me.EditConfig_3.CNTScale = CType(10, Long)
        Me.EditConfig_3.CNumIncrement = 0.1
        Me.EditConfig_3.CNumMax = 3600
        Me.EditConfig_3.CNumMin = 0.1
        Me.EditConfig_3.CNumPoint = 1
        Me.EditConfig_3.CNumRightMove = CType(10, Long)
        Me.EditConfig_3.CRange = "(0.1-3600.0)s"
        Me.EditConfig_3.CRangeRightMove = CType(30, Long)
        Me.EditConfig_3.CTrackMax = CType(36000, Long)
        Me.EditConfig_3.CTrackMin = CType(1, Long)
        Me.EditConfig_3.CUnit = "s"
        Me.EditConfig_3.CValue = CType(30, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_3.Name = "EditConfig_3"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.ForeColor = System.Drawing.Color.Black
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.CheckBox8)
        Me.GroupBox6.Controls.Add(Me.Panel7)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Controls.Add(Me.EditConfig_12)
        Me.Panel7.Controls.Add(Me.ComboBox7)
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Controls.Add(Me.ComboBox8)
        Me.Panel7.Controls.Add(Me.Label8)
        Me.Panel7.Controls.Add(Me.EditConfig_13)
        Me.Panel7.Controls.Add(Me.CheckBox9)
        Me.Panel7.Controls.Add(Me.CheckBox10)
        Me.Panel7.Controls.Add(Me.EditConfig_14)
        Me.Panel7.Name = "Panel7"
        '
        'EditConfig_12
        '
        resources.ApplyResources(Me.EditConfig_12, "EditConfig_12")
        Me.EditConfig_12.CName = "返回值"
        Me.EditConfig_12.CNTScale = CType(10, Long)
        Me.EditConfig_12.CNumIncrement = 0.1
        Me.EditConfig_12.CNumMax = 60
        Me.EditConfig_12.CNumMin = 0
        Me.EditConfig_12.CNumPoint = 1
        Me.EditConfig_12.CNumRightMove = CType(10, Long)
        Me.EditConfig_12.CRange = "(0-60.0)°"
        Me.EditConfig_12.CRangeRightMove = CType(30, Long)
        Me.EditConfig_12.CTrackMax = CType(600, Long)
        Me.EditConfig_12.CTrackMin = CType(0, Long)
        Me.EditConfig_12.CUnit = "°"
        Me.EditConfig_12.CValue = CType(6, Long)
        Me.EditConfig_12.CView = "CView"
        Me.EditConfig_12.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_12.Name = "EditConfig_12"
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
        'EditConfig_13
        '
        resources.ApplyResources(Me.EditConfig_13, "EditConfig_13")
        Me.EditConfig_13.CName = "延时"
        Me.EditConfig_13.CNTScale = CType(10, Long)
        Me.EditConfig_13.CNumIncrement = 0.1
        Me.EditConfig_13.CNumMax = 3600
        Me.EditConfig_13.CNumMin = 0.1
        Me.EditConfig_13.CNumPoint = 1
        Me.EditConfig_13.CNumRightMove = CType(10, Long)
        Me.EditConfig_13.CRange = "(0.1-3600.0)s"
        Me.EditConfig_13.CRangeRightMove = CType(30, Long)
        Me.EditConfig_13.CTrackMax = CType(36000, Long)
        Me.EditConfig_13.CTrackMin = CType(1, Long)
        Me.EditConfig_13.CUnit = "s"
        Me.EditConfig_13.CValue = CType(30, Long)
        Me.EditConfig_13.CView = "CView"
        Me.EditConfig_13.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_13.Name = "EditConfig_13"
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.ForeColor = System.Drawing.Color.Black
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.ForeColor = System.Drawing.Color.Black
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'EditConfig_14
        '
        resources.ApplyResources(Me.EditConfig_14, "EditConfig_14")
        Me.EditConfig_14.CName = "阈值"
        Me.EditConfig_14.CNTScale = CType(10, Long)
        Me.EditConfig_14.CNumIncrement = 0.1
        Me.EditConfig_14.CNumMax = 60
        Me.EditConfig_14.CNumMin = 0
        Me.EditConfig_14.CNumPoint = 1
        Me.EditConfig_14.CNumRightMove = CType(10, Long)
        Me.EditConfig_14.CRange = "(0-60.0)°"
        Me.EditConfig_14.CRangeRightMove = CType(30, Long)
        Me.EditConfig_14.CTrackMax = CType(600, Long)
        Me.EditConfig_14.CTrackMin = CType(0, Long)
        Me.EditConfig_14.CUnit = "°"
        Me.EditConfig_14.CValue = CType(60, Long)
        Me.EditConfig_14.CView = "CView"
        Me.EditConfig_14.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_14.Name = "EditConfig_14"
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.CheckBox5)
        Me.GroupBox5.Controls.Add(Me.Panel6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Controls.Add(Me.EditConfig_2)
        Me.Panel6.Controls.Add(Me.ComboBox5)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.ComboBox6)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.EditConfig_10)
        Me.Panel6.Controls.Add(Me.CheckBox6)
        Me.Panel6.Controls.Add(Me.CheckBox7)
        Me.Panel6.Controls.Add(Me.EditConfig_11)
        Me.Panel6.Name = "Panel6"
        '
        'EditConfig_2
        '
        resources.ApplyResources(Me.EditConfig_2, "EditConfig_2")
        Me.EditConfig_2.CName = "返回值"
        Me.EditConfig_2.CNTScale = CType(10, Long)
        Me.EditConfig_2.CNumIncrement = 0.1
        Me.EditConfig_2.CNumMax = 60
        Me.EditConfig_2.CNumMin = 0
        Me.EditConfig_2.CNumPoint = 1
        Me.EditConfig_2.CNumRightMove = CType(10, Long)
        Me.EditConfig_2.CRange = "(0-60.0)°"
        Me.EditConfig_2.CRangeRightMove = CType(30, Long)
        Me.EditConfig_2.CTrackMax = CType(600, Long)
        Me.EditConfig_2.CTrackMin = CType(0, Long)
        Me.EditConfig_2.CUnit = "°"
        Me.EditConfig_2.CValue = CType(6, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_2.Name = "EditConfig_2"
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
        'EditConfig_10
        '
        resources.ApplyResources(Me.EditConfig_10, "EditConfig_10")
        Me.EditConfig_10.CName = "延时"
        Me.EditConfig_10.CNTScale = CType(10, Long)
        Me.EditConfig_10.CNumIncrement = 0.1
        Me.EditConfig_10.CNumMax = 3600
        Me.EditConfig_10.CNumMin = 0.1
        Me.EditConfig_10.CNumPoint = 1
        Me.EditConfig_10.CNumRightMove = CType(10, Long)
        Me.EditConfig_10.CRange = "(0.1-3600.0)s"
        Me.EditConfig_10.CRangeRightMove = CType(30, Long)
        Me.EditConfig_10.CTrackMax = CType(36000, Long)
        Me.EditConfig_10.CTrackMin = CType(1, Long)
        Me.EditConfig_10.CUnit = "s"
        Me.EditConfig_10.CValue = CType(30, Long)
        Me.EditConfig_10.CView = "CView"
        Me.EditConfig_10.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_10.Name = "EditConfig_10"
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.ForeColor = System.Drawing.Color.Black
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.ForeColor = System.Drawing.Color.Black
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'EditConfig_11
        '
        resources.ApplyResources(Me.EditConfig_11, "EditConfig_11")
        Me.EditConfig_11.CName = "阈值"
        Me.EditConfig_11.CNTScale = CType(10, Long)
        Me.EditConfig_11.CNumIncrement = 0.1
        Me.EditConfig_11.CNumMax = 60
        Me.EditConfig_11.CNumMin = 0
        Me.EditConfig_11.CNumPoint = 1
        Me.EditConfig_11.CNumRightMove = CType(10, Long)
        Me.EditConfig_11.CRange = "(0-60.0)°"
        Me.EditConfig_11.CRangeRightMove = CType(30, Long)
        Me.EditConfig_11.CTrackMax = CType(600, Long)
        Me.EditConfig_11.CTrackMin = CType(0, Long)
        Me.EditConfig_11.CUnit = "°"
        Me.EditConfig_11.CValue = CType(60, Long)
        Me.EditConfig_11.CView = "CView"
        Me.EditConfig_11.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_11.Name = "EditConfig_11"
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
        'EditConfig_9
        '
        resources.ApplyResources(Me.EditConfig_9, "EditConfig_9")
        Me.EditConfig_9.CName = "最小带载频率"
        Me.EditConfig_9.CNTScale = CType(10, Long)
        Me.EditConfig_9.CNumIncrement = 0.1
        Me.EditConfig_9.CNumMax = 200
        Me.EditConfig_9.CNumMin = 0
        Me.EditConfig_9.CNumPoint = 1
        Me.EditConfig_9.CNumRightMove = CType(10, Long)
        Me.EditConfig_9.CRange = "(0-200.0)%"
        Me.EditConfig_9.CRangeRightMove = CType(30, Long)
        Me.EditConfig_9.CTrackMax = CType(2000, Long)
        Me.EditConfig_9.CTrackMin = CType(0, Long)
        Me.EditConfig_9.CUnit = "%"
        Me.EditConfig_9.CValue = CType(750, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_9.Name = "EditConfig_9"
        '
        'EditConfig_6
        '
        resources.ApplyResources(Me.EditConfig_6, "EditConfig_6")
        Me.EditConfig_6.CName = "额定频率"
        Me.EditConfig_6.CNTScale = CType(10, Long)
        Me.EditConfig_6.CNumIncrement = 0.1
        Me.EditConfig_6.CNumMax = 75
        Me.EditConfig_6.CNumMin = 10
        Me.EditConfig_6.CNumPoint = 1
        Me.EditConfig_6.CNumRightMove = CType(10, Long)
        Me.EditConfig_6.CRange = "(10.0-75.0)Hz"
        Me.EditConfig_6.CRangeRightMove = CType(30, Long)
        Me.EditConfig_6.CTrackMax = CType(750, Long)
        Me.EditConfig_6.CTrackMin = CType(100, Long)
        Me.EditConfig_6.CUnit = "Hz"
        Me.EditConfig_6.CValue = CType(750, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_6.Name = "EditConfig_6"
        '
        'EditConfig_5
        '
        resources.ApplyResources(Me.EditConfig_5, "EditConfig_5")
        Me.EditConfig_5.CName = "起动成功电压"
        Me.EditConfig_5.CNTScale = CType(10, Long)
        Me.EditConfig_5.CNumIncrement = 0.1
        Me.EditConfig_5.CNumMax = 200
        Me.EditConfig_5.CNumMin = 0
        Me.EditConfig_5.CNumPoint = 1
        Me.EditConfig_5.CNumRightMove = CType(10, Long)
        Me.EditConfig_5.CRange = "(0-200.0)%"
        Me.EditConfig_5.CRangeRightMove = CType(30, Long)
        Me.EditConfig_5.CTrackMax = CType(2000, Long)
        Me.EditConfig_5.CTrackMin = CType(0, Long)
        Me.EditConfig_5.CUnit = "%"
        Me.EditConfig_5.CValue = CType(30, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_5.Name = "EditConfig_5"
        '
        'EditConfig_4
        '
        resources.ApplyResources(Me.EditConfig_4, "EditConfig_4")
        Me.EditConfig_4.CName = "最小带载电压"
        Me.EditConfig_4.CNTScale = CType(10, Long)
        Me.EditConfig_4.CNumIncrement = 0.1
        Me.EditConfig_4.CNumMax = 200
        Me.EditConfig_4.CNumMin = 0
        Me.EditConfig_4.CNumPoint = 1
        Me.EditConfig_4.CNumRightMove = CType(10, Long)
        Me.EditConfig_4.CRange = "(0-200.0)%"
        Me.EditConfig_4.CRangeRightMove = CType(30, Long)
        Me.EditConfig_4.CTrackMax = CType(2000, Long)
        Me.EditConfig_4.CTrackMin = CType(0, Long)
        Me.EditConfig_4.CUnit = "%"
        Me.EditConfig_4.CValue = CType(30, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_4.Name = "EditConfig_4"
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
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.CheckBox3)
        Me.GroupBox4.Controls.Add(Me.Panel3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Controls.Add(Me.EditConfig_7)
        Me.Panel3.Controls.Add(Me.EditConfig_8)
        Me.Panel3.Name = "Panel3"
        '
        'EditConfig_7
        '
        resources.ApplyResources(Me.EditConfig_7, "EditConfig_7")
        Me.EditConfig_7.CName = "次级电压"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1
        Me.EditConfig_7.CNumMax = 1000
        Me.EditConfig_7.CNumMin = 30
        Me.EditConfig_7.CNumPoint = 0
        Me.EditConfig_7.CNumRightMove = CType(10, Long)
        Me.EditConfig_7.CRange = "(30-1000)V"
        Me.EditConfig_7.CRangeRightMove = CType(30, Long)
        Me.EditConfig_7.CTrackMax = CType(1000, Long)
        Me.EditConfig_7.CTrackMin = CType(30, Long)
        Me.EditConfig_7.CUnit = "V"
        Me.EditConfig_7.CValue = CType(30, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_7.Name = "EditConfig_7"
        '
        'EditConfig_8
        '
        resources.ApplyResources(Me.EditConfig_8, "EditConfig_8")
        Me.EditConfig_8.CName = "初级电压"
        Me.EditConfig_8.CNTScale = CType(1, Long)
        Me.EditConfig_8.CNumIncrement = 1
        Me.EditConfig_8.CNumMax = 30000
        Me.EditConfig_8.CNumMin = 30
        Me.EditConfig_8.CNumPoint = 0
        Me.EditConfig_8.CNumRightMove = CType(10, Long)
        Me.EditConfig_8.CRange = "(30-30000)V"
        Me.EditConfig_8.CRangeRightMove = CType(30, Long)
        Me.EditConfig_8.CTrackMax = CType(30000, Long)
        Me.EditConfig_8.CTrackMin = CType(30, Long)
        Me.EditConfig_8.CUnit = "V"
        Me.EditConfig_8.CValue = CType(30, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_8.Name = "EditConfig_8"
        '
        'EditConfig_0
        '
        resources.ApplyResources(Me.EditConfig_0, "EditConfig_0")
        Me.EditConfig_0.CName = "额定电压"
        Me.EditConfig_0.CNTScale = CType(1, Long)
        Me.EditConfig_0.CNumIncrement = 1
        Me.EditConfig_0.CNumMax = 30000
        Me.EditConfig_0.CNumMin = 30
        Me.EditConfig_0.CNumPoint = 0
        Me.EditConfig_0.CNumRightMove = CType(10, Long)
        Me.EditConfig_0.CRange = "(30-30000)V"
        Me.EditConfig_0.CRangeRightMove = CType(30, Long)
        Me.EditConfig_0.CTrackMax = CType(30000, Long)
        Me.EditConfig_0.CTrackMin = CType(30, Long)
        Me.EditConfig_0.CUnit = "V"
        Me.EditConfig_0.CValue = CType(30, Long)
        Me.EditConfig_0.CView = "CView"
        Me.EditConfig_0.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_0.Name = "EditConfig_0"
        '
        'Frm_Gen
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel12)
        Me.Name = "Frm_Gen"
        Me.Panel12.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class
