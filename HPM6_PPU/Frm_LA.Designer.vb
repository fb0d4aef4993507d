Partial Class Frm_LA
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_LA))
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelD16 = New System.Windows.Forms.Label()
        Me.LabelD15 = New System.Windows.Forms.Label()
        Me.LabelD14 = New System.Windows.Forms.Label()
        Me.LabelD13 = New System.Windows.Forms.Label()
        Me.LabelD12 = New System.Windows.Forms.Label()
        Me.LabelD11 = New System.Windows.Forms.Label()
        Me.LabelD10 = New System.Windows.Forms.Label()
        Me.LabelD9 = New System.Windows.Forms.Label()
        Me.LabelD8 = New System.Windows.Forms.Label()
        Me.LabelD7 = New System.Windows.Forms.Label()
        Me.LabelD6 = New System.Windows.Forms.Label()
        Me.LabelD5 = New System.Windows.Forms.Label()
        Me.LabelD4 = New System.Windows.Forms.Label()
        Me.LabelD3 = New System.Windows.Forms.Label()
        Me.LabelD2 = New System.Windows.Forms.Label()
        Me.LabelD1 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBox76 = New UserControl.MyCombobox()
        Me.ComboBox75 = New UserControl.MyCombobox()
        Me.ComboBox74 = New UserControl.MyCombobox()
        Me.ComboBox73 = New UserControl.MyCombobox()
        Me.ComboBox72 = New UserControl.MyCombobox()
        Me.ComboBox71 = New UserControl.MyCombobox()
        Me.ComboBox70 = New UserControl.MyCombobox()
        Me.ComboBox69 = New UserControl.MyCombobox()
        Me.ComboBox68 = New UserControl.MyCombobox()
        Me.ComboBox67 = New UserControl.MyCombobox()
        Me.ComboBox66 = New UserControl.MyCombobox()
        Me.ComboBox65 = New UserControl.MyCombobox()
        Me.ComboBox64 = New UserControl.MyCombobox()
        Me.ComboBox63 = New UserControl.MyCombobox()
        Me.ComboBox62 = New UserControl.MyCombobox()
        Me.ComboBox61 = New UserControl.MyCombobox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.cboStr_16 = New UserControl.MyCombobox()
        Me.cboStr_15 = New UserControl.MyCombobox()
        Me.cboStr_14 = New UserControl.MyCombobox()
        Me.cboStr_13 = New UserControl.MyCombobox()
        Me.cboStr_12 = New UserControl.MyCombobox()
        Me.cboStr_11 = New UserControl.MyCombobox()
        Me.cboStr_10 = New UserControl.MyCombobox()
        Me.cboStr_9 = New UserControl.MyCombobox()
        Me.cboStr_8 = New UserControl.MyCombobox()
        Me.cboStr_7 = New UserControl.MyCombobox()
        Me.cboStr_6 = New UserControl.MyCombobox()
        Me.cboStr_5 = New UserControl.MyCombobox()
        Me.cboStr_4 = New UserControl.MyCombobox()
        Me.cboStr_3 = New UserControl.MyCombobox()
        Me.cboStr_2 = New UserControl.MyCombobox()
        Me.cboStr_1 = New UserControl.MyCombobox()
        Me.ComboBox45 = New UserControl.MyCombobox()
        Me.ComboBox43 = New UserControl.MyCombobox()
        Me.ComboBox46 = New UserControl.MyCombobox()
        Me.ComboBox44 = New UserControl.MyCombobox()
        Me.ComboBox47 = New UserControl.MyCombobox()
        Me.ComboBox41 = New UserControl.MyCombobox()
        Me.ComboBox48 = New UserControl.MyCombobox()
        Me.ComboBox42 = New UserControl.MyCombobox()
        Me.ComboBox49 = New UserControl.MyCombobox()
        Me.ComboBox39 = New UserControl.MyCombobox()
        Me.ComboBox50 = New UserControl.MyCombobox()
        Me.ComboBox40 = New UserControl.MyCombobox()
        Me.ComboBox51 = New UserControl.MyCombobox()
        Me.ComboBox37 = New UserControl.MyCombobox()
        Me.ComboBox52 = New UserControl.MyCombobox()
        Me.ComboBox38 = New UserControl.MyCombobox()
        Me.ComboBox53 = New UserControl.MyCombobox()
        Me.ComboBox19 = New UserControl.MyCombobox()
        Me.ComboBox54 = New UserControl.MyCombobox()
        Me.ComboBox20 = New UserControl.MyCombobox()
        Me.ComboBox55 = New UserControl.MyCombobox()
        Me.ComboBox17 = New UserControl.MyCombobox()
        Me.ComboBox56 = New UserControl.MyCombobox()
        Me.ComboBox18 = New UserControl.MyCombobox()
        Me.ComboBox57 = New UserControl.MyCombobox()
        Me.ComboBox15 = New UserControl.MyCombobox()
        Me.ComboBox58 = New UserControl.MyCombobox()
        Me.ComboBox16 = New UserControl.MyCombobox()
        Me.ComboBox59 = New UserControl.MyCombobox()
        Me.ComboBox60 = New UserControl.MyCombobox()
        Me.ComboBox14 = New UserControl.MyCombobox()
        Me.ComboBox13 = New UserControl.MyCombobox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox21 = New UserControl.MyCombobox()
        Me.ComboBox1 = New UserControl.MyCombobox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox22 = New UserControl.MyCombobox()
        Me.ComboBox23 = New UserControl.MyCombobox()
        Me.ComboBox2 = New UserControl.MyCombobox()
        Me.ComboBox24 = New UserControl.MyCombobox()
        Me.ComboBox112 = New UserControl.MyCombobox()
        Me.ComboBox25 = New UserControl.MyCombobox()
        Me.ComboBox10 = New UserControl.MyCombobox()
        Me.ComboBox26 = New UserControl.MyCombobox()
        Me.ComboBox6 = New UserControl.MyCombobox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox111 = New UserControl.MyCombobox()
        Me.ComboBox27 = New UserControl.MyCombobox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox28 = New UserControl.MyCombobox()
        Me.ComboBox5 = New UserControl.MyCombobox()
        Me.ComboBox29 = New UserControl.MyCombobox()
        Me.ComboBox114 = New UserControl.MyCombobox()
        Me.ComboBox30 = New UserControl.MyCombobox()
        Me.ComboBox9 = New UserControl.MyCombobox()
        Me.ComboBox31 = New UserControl.MyCombobox()
        Me.ComboBox7 = New UserControl.MyCombobox()
        Me.ComboBox32 = New UserControl.MyCombobox()
        Me.ComboBox12 = New UserControl.MyCombobox()
        Me.ComboBox33 = New UserControl.MyCombobox()
        Me.ComboBox3 = New UserControl.MyCombobox()
        Me.ComboBox34 = New UserControl.MyCombobox()
        Me.ComboBox115 = New UserControl.MyCombobox()
        Me.ComboBox35 = New UserControl.MyCombobox()
        Me.ComboBox11 = New UserControl.MyCombobox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New UserControl.MyCombobox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox36 = New UserControl.MyCombobox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New UserControl.MyCombobox()
        Me.Panel4.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.Panel12)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Name = "Panel4"
        '
        'Panel12
        '
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Controls.Add(Me.Panel3)
        Me.Panel12.Controls.Add(Me.Panel2)
        Me.Panel12.Name = "Panel12"
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Controls.Add(Me.CheckBox17)
        Me.Panel3.Controls.Add(Me.CheckBox15)
        Me.Panel3.Controls.Add(Me.CheckBox19)
        Me.Panel3.Controls.Add(Me.CheckBox13)
        Me.Panel3.Controls.Add(Me.CheckBox21)
        Me.Panel3.Controls.Add(Me.CheckBox11)
        Me.Panel3.Controls.Add(Me.CheckBox23)
        Me.Panel3.Controls.Add(Me.CheckBox9)
        Me.Panel3.Controls.Add(Me.CheckBox25)
        Me.Panel3.Controls.Add(Me.CheckBox7)
        Me.Panel3.Controls.Add(Me.CheckBox27)
        Me.Panel3.Controls.Add(Me.CheckBox5)
        Me.Panel3.Controls.Add(Me.CheckBox29)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Controls.Add(Me.CheckBox30)
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Name = "Panel3"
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
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.CheckBox18)
        Me.Panel2.Controls.Add(Me.CheckBox16)
        Me.Panel2.Controls.Add(Me.CheckBox20)
        Me.Panel2.Controls.Add(Me.CheckBox14)
        Me.Panel2.Controls.Add(Me.CheckBox22)
        Me.Panel2.Controls.Add(Me.CheckBox12)
        Me.Panel2.Controls.Add(Me.CheckBox24)
        Me.Panel2.Controls.Add(Me.CheckBox10)
        Me.Panel2.Controls.Add(Me.CheckBox26)
        Me.Panel2.Controls.Add(Me.CheckBox8)
        Me.Panel2.Controls.Add(Me.CheckBox28)
        Me.Panel2.Controls.Add(Me.CheckBox6)
        Me.Panel2.Controls.Add(Me.CheckBox31)
        Me.Panel2.Controls.Add(Me.CheckBox4)
        Me.Panel2.Controls.Add(Me.CheckBox32)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Name = "Panel2"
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
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        resources.ApplyResources(Me.CheckBox26, "CheckBox26")
        Me.CheckBox26.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.LabelD16)
        Me.GroupBox1.Controls.Add(Me.LabelD15)
        Me.GroupBox1.Controls.Add(Me.LabelD14)
        Me.GroupBox1.Controls.Add(Me.LabelD13)
        Me.GroupBox1.Controls.Add(Me.LabelD12)
        Me.GroupBox1.Controls.Add(Me.LabelD11)
        Me.GroupBox1.Controls.Add(Me.LabelD10)
        Me.GroupBox1.Controls.Add(Me.LabelD9)
        Me.GroupBox1.Controls.Add(Me.LabelD8)
        Me.GroupBox1.Controls.Add(Me.LabelD7)
        Me.GroupBox1.Controls.Add(Me.LabelD6)
        Me.GroupBox1.Controls.Add(Me.LabelD5)
        Me.GroupBox1.Controls.Add(Me.LabelD4)
        Me.GroupBox1.Controls.Add(Me.LabelD3)
        Me.GroupBox1.Controls.Add(Me.LabelD2)
        Me.GroupBox1.Controls.Add(Me.LabelD1)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.ComboBox76)
        Me.GroupBox1.Controls.Add(Me.ComboBox75)
        Me.GroupBox1.Controls.Add(Me.ComboBox74)
        Me.GroupBox1.Controls.Add(Me.ComboBox73)
        Me.GroupBox1.Controls.Add(Me.ComboBox72)
        Me.GroupBox1.Controls.Add(Me.ComboBox71)
        Me.GroupBox1.Controls.Add(Me.ComboBox70)
        Me.GroupBox1.Controls.Add(Me.ComboBox69)
        Me.GroupBox1.Controls.Add(Me.ComboBox68)
        Me.GroupBox1.Controls.Add(Me.ComboBox67)
        Me.GroupBox1.Controls.Add(Me.ComboBox66)
        Me.GroupBox1.Controls.Add(Me.ComboBox65)
        Me.GroupBox1.Controls.Add(Me.ComboBox64)
        Me.GroupBox1.Controls.Add(Me.ComboBox63)
        Me.GroupBox1.Controls.Add(Me.ComboBox62)
        Me.GroupBox1.Controls.Add(Me.ComboBox61)
        Me.GroupBox1.Controls.Add(Me.Panel21)
        Me.GroupBox1.Controls.Add(Me.Panel20)
        Me.GroupBox1.Controls.Add(Me.Panel19)
        Me.GroupBox1.Controls.Add(Me.Panel18)
        Me.GroupBox1.Controls.Add(Me.Panel17)
        Me.GroupBox1.Controls.Add(Me.Panel16)
        Me.GroupBox1.Controls.Add(Me.Panel15)
        Me.GroupBox1.Controls.Add(Me.Panel14)
        Me.GroupBox1.Controls.Add(Me.Panel13)
        Me.GroupBox1.Controls.Add(Me.Panel11)
        Me.GroupBox1.Controls.Add(Me.Panel10)
        Me.GroupBox1.Controls.Add(Me.Panel9)
        Me.GroupBox1.Controls.Add(Me.Panel8)
        Me.GroupBox1.Controls.Add(Me.Panel7)
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.cboStr_16)
        Me.GroupBox1.Controls.Add(Me.cboStr_15)
        Me.GroupBox1.Controls.Add(Me.cboStr_14)
        Me.GroupBox1.Controls.Add(Me.cboStr_13)
        Me.GroupBox1.Controls.Add(Me.cboStr_12)
        Me.GroupBox1.Controls.Add(Me.cboStr_11)
        Me.GroupBox1.Controls.Add(Me.cboStr_10)
        Me.GroupBox1.Controls.Add(Me.cboStr_9)
        Me.GroupBox1.Controls.Add(Me.cboStr_8)
        Me.GroupBox1.Controls.Add(Me.cboStr_7)
        Me.GroupBox1.Controls.Add(Me.cboStr_6)
        Me.GroupBox1.Controls.Add(Me.cboStr_5)
        Me.GroupBox1.Controls.Add(Me.cboStr_4)
        Me.GroupBox1.Controls.Add(Me.cboStr_3)
        Me.GroupBox1.Controls.Add(Me.cboStr_2)
        Me.GroupBox1.Controls.Add(Me.cboStr_1)
        Me.GroupBox1.Controls.Add(Me.ComboBox45)
        Me.GroupBox1.Controls.Add(Me.ComboBox43)
        Me.GroupBox1.Controls.Add(Me.ComboBox46)
        Me.GroupBox1.Controls.Add(Me.ComboBox44)
        Me.GroupBox1.Controls.Add(Me.ComboBox47)
        Me.GroupBox1.Controls.Add(Me.ComboBox41)
        Me.GroupBox1.Controls.Add(Me.ComboBox48)
        Me.GroupBox1.Controls.Add(Me.ComboBox42)
        Me.GroupBox1.Controls.Add(Me.ComboBox49)
        Me.GroupBox1.Controls.Add(Me.ComboBox39)
        Me.GroupBox1.Controls.Add(Me.ComboBox50)
        Me.GroupBox1.Controls.Add(Me.ComboBox40)
        Me.GroupBox1.Controls.Add(Me.ComboBox51)
        Me.GroupBox1.Controls.Add(Me.ComboBox37)
        Me.GroupBox1.Controls.Add(Me.ComboBox52)
        Me.GroupBox1.Controls.Add(Me.ComboBox38)
        Me.GroupBox1.Controls.Add(Me.ComboBox53)
        Me.GroupBox1.Controls.Add(Me.ComboBox19)
        Me.GroupBox1.Controls.Add(Me.ComboBox54)
        Me.GroupBox1.Controls.Add(Me.ComboBox20)
        Me.GroupBox1.Controls.Add(Me.ComboBox55)
        Me.GroupBox1.Controls.Add(Me.ComboBox17)
        Me.GroupBox1.Controls.Add(Me.ComboBox56)
        Me.GroupBox1.Controls.Add(Me.ComboBox18)
        Me.GroupBox1.Controls.Add(Me.ComboBox57)
        Me.GroupBox1.Controls.Add(Me.ComboBox15)
        Me.GroupBox1.Controls.Add(Me.ComboBox58)
        Me.GroupBox1.Controls.Add(Me.ComboBox16)
        Me.GroupBox1.Controls.Add(Me.ComboBox59)
        Me.GroupBox1.Controls.Add(Me.ComboBox60)
        Me.GroupBox1.Controls.Add(Me.ComboBox14)
        Me.GroupBox1.Controls.Add(Me.ComboBox13)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox21)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboBox22)
        Me.GroupBox1.Controls.Add(Me.ComboBox23)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox24)
        Me.GroupBox1.Controls.Add(Me.ComboBox112)
        Me.GroupBox1.Controls.Add(Me.ComboBox25)
        Me.GroupBox1.Controls.Add(Me.ComboBox10)
        Me.GroupBox1.Controls.Add(Me.ComboBox26)
        Me.GroupBox1.Controls.Add(Me.ComboBox6)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.ComboBox111)
        Me.GroupBox1.Controls.Add(Me.ComboBox27)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox28)
        Me.GroupBox1.Controls.Add(Me.ComboBox5)
        Me.GroupBox1.Controls.Add(Me.ComboBox29)
        Me.GroupBox1.Controls.Add(Me.ComboBox114)
        Me.GroupBox1.Controls.Add(Me.ComboBox30)
        Me.GroupBox1.Controls.Add(Me.ComboBox9)
        Me.GroupBox1.Controls.Add(Me.ComboBox31)
        Me.GroupBox1.Controls.Add(Me.ComboBox7)
        Me.GroupBox1.Controls.Add(Me.ComboBox32)
        Me.GroupBox1.Controls.Add(Me.ComboBox12)
        Me.GroupBox1.Controls.Add(Me.ComboBox33)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.ComboBox34)
        Me.GroupBox1.Controls.Add(Me.ComboBox115)
        Me.GroupBox1.Controls.Add(Me.ComboBox35)
        Me.GroupBox1.Controls.Add(Me.ComboBox11)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.ComboBox8)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ComboBox36)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'LabelD16
        '
        resources.ApplyResources(Me.LabelD16, "LabelD16")
        Me.LabelD16.ForeColor = System.Drawing.Color.Blue
        Me.LabelD16.Name = "LabelD16"
        '
        'LabelD15
        '
        resources.ApplyResources(Me.LabelD15, "LabelD15")
        Me.LabelD15.ForeColor = System.Drawing.Color.Blue
        Me.LabelD15.Name = "LabelD15"
        '
        'LabelD14
        '
        resources.ApplyResources(Me.LabelD14, "LabelD14")
        Me.LabelD14.ForeColor = System.Drawing.Color.Blue
        Me.LabelD14.Name = "LabelD14"
        '
        'LabelD13
        '
        resources.ApplyResources(Me.LabelD13, "LabelD13")
        Me.LabelD13.ForeColor = System.Drawing.Color.Blue
        Me.LabelD13.Name = "LabelD13"
        '
        'LabelD12
        '
        resources.ApplyResources(Me.LabelD12, "LabelD12")
        Me.LabelD12.ForeColor = System.Drawing.Color.Blue
        Me.LabelD12.Name = "LabelD12"
        '
        'LabelD11
        '
        resources.ApplyResources(Me.LabelD11, "LabelD11")
        Me.LabelD11.ForeColor = System.Drawing.Color.Blue
        Me.LabelD11.Name = "LabelD11"
        '
        'LabelD10
        '
        resources.ApplyResources(Me.LabelD10, "LabelD10")
        Me.LabelD10.ForeColor = System.Drawing.Color.Blue
        Me.LabelD10.Name = "LabelD10"
        '
        'LabelD9
        '
        resources.ApplyResources(Me.LabelD9, "LabelD9")
        Me.LabelD9.ForeColor = System.Drawing.Color.Blue
        Me.LabelD9.Name = "LabelD9"
        '
        'LabelD8
        '
        resources.ApplyResources(Me.LabelD8, "LabelD8")
        Me.LabelD8.ForeColor = System.Drawing.Color.Blue
        Me.LabelD8.Name = "LabelD8"
        '
        'LabelD7
        '
        resources.ApplyResources(Me.LabelD7, "LabelD7")
        Me.LabelD7.ForeColor = System.Drawing.Color.Blue
        Me.LabelD7.Name = "LabelD7"
        '
        'LabelD6
        '
        resources.ApplyResources(Me.LabelD6, "LabelD6")
        Me.LabelD6.ForeColor = System.Drawing.Color.Blue
        Me.LabelD6.Name = "LabelD6"
        '
        'LabelD5
        '
        resources.ApplyResources(Me.LabelD5, "LabelD5")
        Me.LabelD5.ForeColor = System.Drawing.Color.Blue
        Me.LabelD5.Name = "LabelD5"
        '
        'LabelD4
        '
        resources.ApplyResources(Me.LabelD4, "LabelD4")
        Me.LabelD4.ForeColor = System.Drawing.Color.Blue
        Me.LabelD4.Name = "LabelD4"
        '
        'LabelD3
        '
        resources.ApplyResources(Me.LabelD3, "LabelD3")
        Me.LabelD3.ForeColor = System.Drawing.Color.Blue
        Me.LabelD3.Name = "LabelD3"
        '
        'LabelD2
        '
        resources.ApplyResources(Me.LabelD2, "LabelD2")
        Me.LabelD2.ForeColor = System.Drawing.Color.Blue
        Me.LabelD2.Name = "LabelD2"
        '
        'LabelD1
        '
        resources.ApplyResources(Me.LabelD1, "LabelD1")
        Me.LabelD1.ForeColor = System.Drawing.Color.Blue
        Me.LabelD1.Name = "LabelD1"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Name = "Label48"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Name = "Label47"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Name = "Label46"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Name = "Label45"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Name = "Label44"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Name = "Label43"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Name = "Label42"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Name = "Label41"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Name = "Label40"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Name = "Label39"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Name = "Label38"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Name = "Label37"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Name = "Label36"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Name = "Label34"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Name = "Label33"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Name = "Label32"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Name = "Label31"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Name = "Label30"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Name = "Label29"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Name = "Label28"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Name = "Label27"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Name = "Label26"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Name = "Label25"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Name = "Label24"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Name = "Label23"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Name = "Label22"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Name = "Label21"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Name = "Label20"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Name = "Label19"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Name = "Label18"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Name = "Label17"
        '
        'ComboBox76
        '
        resources.ApplyResources(Me.ComboBox76, "ComboBox76")
        Me.ComboBox76.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox76.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox76.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox76.Name = "ComboBox76"
        '
        'ComboBox75
        '
        resources.ApplyResources(Me.ComboBox75, "ComboBox75")
        Me.ComboBox75.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox75.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox75.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox75.Name = "ComboBox75"
        '
        'ComboBox74
        '
        resources.ApplyResources(Me.ComboBox74, "ComboBox74")
        Me.ComboBox74.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox74.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox74.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox74.Name = "ComboBox74"
        '
        'ComboBox73
        '
        resources.ApplyResources(Me.ComboBox73, "ComboBox73")
        Me.ComboBox73.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox73.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox73.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox73.Name = "ComboBox73"
        '
        'ComboBox72
        '
        resources.ApplyResources(Me.ComboBox72, "ComboBox72")
        Me.ComboBox72.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox72.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox72.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox72.Name = "ComboBox72"
        '
        'ComboBox71
        '
        resources.ApplyResources(Me.ComboBox71, "ComboBox71")
        Me.ComboBox71.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox71.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox71.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox71.Name = "ComboBox71"
        '
        'ComboBox70
        '
        resources.ApplyResources(Me.ComboBox70, "ComboBox70")
        Me.ComboBox70.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox70.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox70.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox70.Name = "ComboBox70"
        '
        'ComboBox69
        '
        resources.ApplyResources(Me.ComboBox69, "ComboBox69")
        Me.ComboBox69.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox69.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox69.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox69.Name = "ComboBox69"
        '
        'ComboBox68
        '
        resources.ApplyResources(Me.ComboBox68, "ComboBox68")
        Me.ComboBox68.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox68.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox68.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox68.Name = "ComboBox68"
        '
        'ComboBox67
        '
        resources.ApplyResources(Me.ComboBox67, "ComboBox67")
        Me.ComboBox67.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox67.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox67.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox67.Name = "ComboBox67"
        '
        'ComboBox66
        '
        resources.ApplyResources(Me.ComboBox66, "ComboBox66")
        Me.ComboBox66.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox66.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox66.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox66.Name = "ComboBox66"
        '
        'ComboBox65
        '
        resources.ApplyResources(Me.ComboBox65, "ComboBox65")
        Me.ComboBox65.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox65.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox65.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox65.Name = "ComboBox65"
        '
        'ComboBox64
        '
        resources.ApplyResources(Me.ComboBox64, "ComboBox64")
        Me.ComboBox64.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox64.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox64.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox64.Name = "ComboBox64"
        '
        'ComboBox63
        '
        resources.ApplyResources(Me.ComboBox63, "ComboBox63")
        Me.ComboBox63.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox63.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox63.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox63.Name = "ComboBox63"
        '
        'ComboBox62
        '
        resources.ApplyResources(Me.ComboBox62, "ComboBox62")
        Me.ComboBox62.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox62.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox62.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox62.Name = "ComboBox62"
        '
        'ComboBox61
        '
        resources.ApplyResources(Me.ComboBox61, "ComboBox61")
        Me.ComboBox61.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox61.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox61.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox61.Name = "ComboBox61"
        '
        'Panel21
        '
        resources.ApplyResources(Me.Panel21, "Panel21")
        Me.Panel21.Controls.Add(Me.RadioButton31)
        Me.Panel21.Controls.Add(Me.RadioButton32)
        Me.Panel21.Name = "Panel21"
        '
        'RadioButton31
        '
        resources.ApplyResources(Me.RadioButton31, "RadioButton31")
        Me.RadioButton31.ForeColor = System.Drawing.Color.Black
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        resources.ApplyResources(Me.RadioButton32, "RadioButton32")
        Me.RadioButton32.ForeColor = System.Drawing.Color.Black
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        resources.ApplyResources(Me.Panel20, "Panel20")
        Me.Panel20.Controls.Add(Me.RadioButton29)
        Me.Panel20.Controls.Add(Me.RadioButton30)
        Me.Panel20.Name = "Panel20"
        '
        'RadioButton29
        '
        resources.ApplyResources(Me.RadioButton29, "RadioButton29")
        Me.RadioButton29.ForeColor = System.Drawing.Color.Black
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        resources.ApplyResources(Me.RadioButton30, "RadioButton30")
        Me.RadioButton30.ForeColor = System.Drawing.Color.Black
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        resources.ApplyResources(Me.Panel19, "Panel19")
        Me.Panel19.Controls.Add(Me.RadioButton27)
        Me.Panel19.Controls.Add(Me.RadioButton28)
        Me.Panel19.Name = "Panel19"
        '
        'RadioButton27
        '
        resources.ApplyResources(Me.RadioButton27, "RadioButton27")
        Me.RadioButton27.ForeColor = System.Drawing.Color.Black
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        resources.ApplyResources(Me.RadioButton28, "RadioButton28")
        Me.RadioButton28.ForeColor = System.Drawing.Color.Black
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        resources.ApplyResources(Me.Panel18, "Panel18")
        Me.Panel18.Controls.Add(Me.RadioButton25)
        Me.Panel18.Controls.Add(Me.RadioButton26)
        Me.Panel18.Name = "Panel18"
        '
        'RadioButton25
        '
        resources.ApplyResources(Me.RadioButton25, "RadioButton25")
        Me.RadioButton25.ForeColor = System.Drawing.Color.Black
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        resources.ApplyResources(Me.RadioButton26, "RadioButton26")
        Me.RadioButton26.ForeColor = System.Drawing.Color.Black
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        resources.ApplyResources(Me.Panel17, "Panel17")
        Me.Panel17.Controls.Add(Me.RadioButton23)
        Me.Panel17.Controls.Add(Me.RadioButton24)
        Me.Panel17.Name = "Panel17"
        '
        'RadioButton23
        '
        resources.ApplyResources(Me.RadioButton23, "RadioButton23")
        Me.RadioButton23.ForeColor = System.Drawing.Color.Black
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        resources.ApplyResources(Me.RadioButton24, "RadioButton24")
        Me.RadioButton24.ForeColor = System.Drawing.Color.Black
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        resources.ApplyResources(Me.Panel16, "Panel16")
        Me.Panel16.Controls.Add(Me.RadioButton21)
        Me.Panel16.Controls.Add(Me.RadioButton22)
        Me.Panel16.Name = "Panel16"
        '
        'RadioButton21
        '
        resources.ApplyResources(Me.RadioButton21, "RadioButton21")
        Me.RadioButton21.ForeColor = System.Drawing.Color.Black
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        resources.ApplyResources(Me.RadioButton22, "RadioButton22")
        Me.RadioButton22.ForeColor = System.Drawing.Color.Black
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        resources.ApplyResources(Me.Panel15, "Panel15")
        Me.Panel15.Controls.Add(Me.RadioButton19)
        Me.Panel15.Controls.Add(Me.RadioButton20)
        Me.Panel15.Name = "Panel15"
        '
        'RadioButton19
        '
        resources.ApplyResources(Me.RadioButton19, "RadioButton19")
        Me.RadioButton19.ForeColor = System.Drawing.Color.Black
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        resources.ApplyResources(Me.RadioButton20, "RadioButton20")
        Me.RadioButton20.ForeColor = System.Drawing.Color.Black
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.Controls.Add(Me.RadioButton17)
        Me.Panel14.Controls.Add(Me.RadioButton18)
        Me.Panel14.Name = "Panel14"
        '
        'RadioButton17
        '
        resources.ApplyResources(Me.RadioButton17, "RadioButton17")
        Me.RadioButton17.ForeColor = System.Drawing.Color.Black
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        resources.ApplyResources(Me.RadioButton18, "RadioButton18")
        Me.RadioButton18.ForeColor = System.Drawing.Color.Black
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Controls.Add(Me.RadioButton15)
        Me.Panel13.Controls.Add(Me.RadioButton16)
        Me.Panel13.Name = "Panel13"
        '
        'RadioButton15
        '
        resources.ApplyResources(Me.RadioButton15, "RadioButton15")
        Me.RadioButton15.ForeColor = System.Drawing.Color.Black
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        resources.ApplyResources(Me.RadioButton16, "RadioButton16")
        Me.RadioButton16.ForeColor = System.Drawing.Color.Black
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Controls.Add(Me.RadioButton13)
        Me.Panel11.Controls.Add(Me.RadioButton14)
        Me.Panel11.Name = "Panel11"
        '
        'RadioButton13
        '
        resources.ApplyResources(Me.RadioButton13, "RadioButton13")
        Me.RadioButton13.ForeColor = System.Drawing.Color.Black
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        resources.ApplyResources(Me.RadioButton14, "RadioButton14")
        Me.RadioButton14.ForeColor = System.Drawing.Color.Black
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Controls.Add(Me.RadioButton11)
        Me.Panel10.Controls.Add(Me.RadioButton12)
        Me.Panel10.Name = "Panel10"
        '
        'RadioButton11
        '
        resources.ApplyResources(Me.RadioButton11, "RadioButton11")
        Me.RadioButton11.ForeColor = System.Drawing.Color.Black
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        resources.ApplyResources(Me.RadioButton12, "RadioButton12")
        Me.RadioButton12.ForeColor = System.Drawing.Color.Black
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Controls.Add(Me.RadioButton9)
        Me.Panel9.Controls.Add(Me.RadioButton10)
        Me.Panel9.Name = "Panel9"
        '
        'RadioButton9
        '
        resources.ApplyResources(Me.RadioButton9, "RadioButton9")
        Me.RadioButton9.ForeColor = System.Drawing.Color.Black
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        resources.ApplyResources(Me.RadioButton10, "RadioButton10")
        Me.RadioButton10.ForeColor = System.Drawing.Color.Black
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Controls.Add(Me.RadioButton7)
        Me.Panel8.Controls.Add(Me.RadioButton8)
        Me.Panel8.Name = "Panel8"
        '
        'RadioButton7
        '
        resources.ApplyResources(Me.RadioButton7, "RadioButton7")
        Me.RadioButton7.ForeColor = System.Drawing.Color.Black
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        resources.ApplyResources(Me.RadioButton8, "RadioButton8")
        Me.RadioButton8.ForeColor = System.Drawing.Color.Black
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Controls.Add(Me.RadioButton5)
        Me.Panel7.Controls.Add(Me.RadioButton6)
        Me.Panel7.Name = "Panel7"
        '
        'RadioButton5
        '
        resources.ApplyResources(Me.RadioButton5, "RadioButton5")
        Me.RadioButton5.ForeColor = System.Drawing.Color.Black
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        resources.ApplyResources(Me.RadioButton6, "RadioButton6")
        Me.RadioButton6.ForeColor = System.Drawing.Color.Black
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Controls.Add(Me.RadioButton3)
        Me.Panel6.Controls.Add(Me.RadioButton4)
        Me.Panel6.Name = "Panel6"
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.ForeColor = System.Drawing.Color.Black
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.RadioButton2)
        Me.Panel5.Controls.Add(Me.RadioButton1)
        Me.Panel5.Name = "Panel5"
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'cboStr_16
        '
        resources.ApplyResources(Me.cboStr_16, "cboStr_16")
        Me.cboStr_16.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_16.Name = "cboStr_16"
        '
        'cboStr_15
        '
        resources.ApplyResources(Me.cboStr_15, "cboStr_15")
        Me.cboStr_15.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_15.Name = "cboStr_15"
        '
        'cboStr_14
        '
        resources.ApplyResources(Me.cboStr_14, "cboStr_14")
        Me.cboStr_14.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_14.Name = "cboStr_14"
        '
        'cboStr_13
        '
        resources.ApplyResources(Me.cboStr_13, "cboStr_13")
        Me.cboStr_13.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_13.Name = "cboStr_13"
        '
        'cboStr_12
        '
        resources.ApplyResources(Me.cboStr_12, "cboStr_12")
        Me.cboStr_12.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_12.Name = "cboStr_12"
        '
        'cboStr_11
        '
        resources.ApplyResources(Me.cboStr_11, "cboStr_11")
        Me.cboStr_11.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_11.Name = "cboStr_11"
        '
        'cboStr_10
        '
        resources.ApplyResources(Me.cboStr_10, "cboStr_10")
        Me.cboStr_10.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_10.Name = "cboStr_10"
        '
        'cboStr_9
        '
        resources.ApplyResources(Me.cboStr_9, "cboStr_9")
        Me.cboStr_9.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_9.Name = "cboStr_9"
        '
        'cboStr_8
        '
        resources.ApplyResources(Me.cboStr_8, "cboStr_8")
        Me.cboStr_8.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_8.Name = "cboStr_8"
        '
        'cboStr_7
        '
        resources.ApplyResources(Me.cboStr_7, "cboStr_7")
        Me.cboStr_7.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_7.Name = "cboStr_7"
        '
        'cboStr_6
        '
        resources.ApplyResources(Me.cboStr_6, "cboStr_6")
        Me.cboStr_6.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_6.Name = "cboStr_6"
        '
        'cboStr_5
        '
        resources.ApplyResources(Me.cboStr_5, "cboStr_5")
        Me.cboStr_5.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_5.Name = "cboStr_5"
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
        'cboStr_3
        '
        resources.ApplyResources(Me.cboStr_3, "cboStr_3")
        Me.cboStr_3.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_3.Name = "cboStr_3"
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
        'cboStr_1
        '
        resources.ApplyResources(Me.cboStr_1, "cboStr_1")
        Me.cboStr_1.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboStr_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_1.Name = "cboStr_1"
        '
        'ComboBox45
        '
        resources.ApplyResources(Me.ComboBox45, "ComboBox45")
        Me.ComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox45.ForeColor = System.Drawing.Color.Black
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Name = "ComboBox45"
        '
        'ComboBox43
        '
        resources.ApplyResources(Me.ComboBox43, "ComboBox43")
        Me.ComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox43.ForeColor = System.Drawing.Color.Black
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Name = "ComboBox43"
        '
        'ComboBox46
        '
        resources.ApplyResources(Me.ComboBox46, "ComboBox46")
        Me.ComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox46.ForeColor = System.Drawing.Color.Black
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Name = "ComboBox46"
        '
        'ComboBox44
        '
        resources.ApplyResources(Me.ComboBox44, "ComboBox44")
        Me.ComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox44.ForeColor = System.Drawing.Color.Black
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Name = "ComboBox44"
        '
        'ComboBox47
        '
        resources.ApplyResources(Me.ComboBox47, "ComboBox47")
        Me.ComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox47.ForeColor = System.Drawing.Color.Black
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Name = "ComboBox47"
        '
        'ComboBox41
        '
        resources.ApplyResources(Me.ComboBox41, "ComboBox41")
        Me.ComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox41.ForeColor = System.Drawing.Color.Black
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Name = "ComboBox41"
        '
        'ComboBox48
        '
        resources.ApplyResources(Me.ComboBox48, "ComboBox48")
        Me.ComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox48.ForeColor = System.Drawing.Color.Black
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Name = "ComboBox48"
        '
        'ComboBox42
        '
        resources.ApplyResources(Me.ComboBox42, "ComboBox42")
        Me.ComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox42.ForeColor = System.Drawing.Color.Black
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Name = "ComboBox42"
        '
        'ComboBox49
        '
        resources.ApplyResources(Me.ComboBox49, "ComboBox49")
        Me.ComboBox49.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox49.ForeColor = System.Drawing.Color.Black
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Name = "ComboBox49"
        '
        'ComboBox39
        '
        resources.ApplyResources(Me.ComboBox39, "ComboBox39")
        Me.ComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox39.ForeColor = System.Drawing.Color.Black
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Name = "ComboBox39"
        '
        'ComboBox50
        '
        resources.ApplyResources(Me.ComboBox50, "ComboBox50")
        Me.ComboBox50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox50.ForeColor = System.Drawing.Color.Black
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Name = "ComboBox50"
        '
        'ComboBox40
        '
        resources.ApplyResources(Me.ComboBox40, "ComboBox40")
        Me.ComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox40.ForeColor = System.Drawing.Color.Black
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Name = "ComboBox40"
        '
        'ComboBox51
        '
        resources.ApplyResources(Me.ComboBox51, "ComboBox51")
        Me.ComboBox51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox51.ForeColor = System.Drawing.Color.Black
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Name = "ComboBox51"
        '
        'ComboBox37
        '
        resources.ApplyResources(Me.ComboBox37, "ComboBox37")
        Me.ComboBox37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox37.ForeColor = System.Drawing.Color.Black
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Name = "ComboBox37"
        '
        'ComboBox52
        '
        resources.ApplyResources(Me.ComboBox52, "ComboBox52")
        Me.ComboBox52.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox52.ForeColor = System.Drawing.Color.Black
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Name = "ComboBox52"
        '
        'ComboBox38
        '
        resources.ApplyResources(Me.ComboBox38, "ComboBox38")
        Me.ComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox38.ForeColor = System.Drawing.Color.Black
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Name = "ComboBox38"
        '
        'ComboBox53
        '
        resources.ApplyResources(Me.ComboBox53, "ComboBox53")
        Me.ComboBox53.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox53.ForeColor = System.Drawing.Color.Black
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Name = "ComboBox53"
        '
        'ComboBox19
        '
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.ForeColor = System.Drawing.Color.Black
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Name = "ComboBox19"
        '
        'ComboBox54
        '
        resources.ApplyResources(Me.ComboBox54, "ComboBox54")
        Me.ComboBox54.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox54.ForeColor = System.Drawing.Color.Black
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Name = "ComboBox54"
        '
        'ComboBox20
        '
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.ForeColor = System.Drawing.Color.Black
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Name = "ComboBox20"
        '
        'ComboBox55
        '
        resources.ApplyResources(Me.ComboBox55, "ComboBox55")
        Me.ComboBox55.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox55.ForeColor = System.Drawing.Color.Black
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Name = "ComboBox55"
        '
        'ComboBox17
        '
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.ForeColor = System.Drawing.Color.Black
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Name = "ComboBox17"
        '
        'ComboBox56
        '
        resources.ApplyResources(Me.ComboBox56, "ComboBox56")
        Me.ComboBox56.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox56.ForeColor = System.Drawing.Color.Black
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Name = "ComboBox56"
        '
        'ComboBox18
        '
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.ForeColor = System.Drawing.Color.Black
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Name = "ComboBox18"
        '
        'ComboBox57
        '
        resources.ApplyResources(Me.ComboBox57, "ComboBox57")
        Me.ComboBox57.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox57.ForeColor = System.Drawing.Color.Black
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Name = "ComboBox57"
        '
        'ComboBox15
        '
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.ForeColor = System.Drawing.Color.Black
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Name = "ComboBox15"
        '
        'ComboBox58
        '
        resources.ApplyResources(Me.ComboBox58, "ComboBox58")
        Me.ComboBox58.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox58.ForeColor = System.Drawing.Color.Black
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Name = "ComboBox58"
        '
        'ComboBox16
        '
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.ForeColor = System.Drawing.Color.Black
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Name = "ComboBox16"
        '
        'ComboBox59
        '
        resources.ApplyResources(Me.ComboBox59, "ComboBox59")
        Me.ComboBox59.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox59.ForeColor = System.Drawing.Color.Black
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Name = "ComboBox59"
        '
        'ComboBox60
        '
        resources.ApplyResources(Me.ComboBox60, "ComboBox60")
        Me.ComboBox60.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox60.ForeColor = System.Drawing.Color.Black
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Name = "ComboBox60"
        '
        'ComboBox14
        '
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.ForeColor = System.Drawing.Color.Black
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Name = "ComboBox14"
        '
        'ComboBox13
        '
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.ForeColor = System.Drawing.Color.Black
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Name = "ComboBox13"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'ComboBox21
        '
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.ForeColor = System.Drawing.Color.Black
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Name = "ComboBox21"
        '
        'ComboBox1
        '
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Name = "Label11"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Name = "Label3"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Name = "Label12"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        '
        'ComboBox22
        '
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        Me.ComboBox22.ForeColor = System.Drawing.Color.Black
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Name = "ComboBox22"
        '
        'ComboBox23
        '
        resources.ApplyResources(Me.ComboBox23, "ComboBox23")
        Me.ComboBox23.ForeColor = System.Drawing.Color.Black
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Name = "ComboBox23"
        '
        'ComboBox2
        '
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        '
        'ComboBox24
        '
        resources.ApplyResources(Me.ComboBox24, "ComboBox24")
        Me.ComboBox24.ForeColor = System.Drawing.Color.Black
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Name = "ComboBox24"
        '
        'ComboBox112
        '
        resources.ApplyResources(Me.ComboBox112, "ComboBox112")
        Me.ComboBox112.ForeColor = System.Drawing.Color.Black
        Me.ComboBox112.FormattingEnabled = True
        Me.ComboBox112.Name = "ComboBox112"
        '
        'ComboBox25
        '
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.ForeColor = System.Drawing.Color.Black
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Name = "ComboBox25"
        '
        'ComboBox10
        '
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.ForeColor = System.Drawing.Color.Black
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Name = "ComboBox10"
        '
        'ComboBox26
        '
        resources.ApplyResources(Me.ComboBox26, "ComboBox26")
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.ForeColor = System.Drawing.Color.Black
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Name = "ComboBox26"
        '
        'ComboBox6
        '
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Name = "ComboBox6"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        '
        'ComboBox111
        '
        resources.ApplyResources(Me.ComboBox111, "ComboBox111")
        Me.ComboBox111.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox111.ForeColor = System.Drawing.Color.Black
        Me.ComboBox111.FormattingEnabled = True
        Me.ComboBox111.Name = "ComboBox111"
        '
        'ComboBox27
        '
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.ForeColor = System.Drawing.Color.Black
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Name = "ComboBox27"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'ComboBox28
        '
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.ForeColor = System.Drawing.Color.Black
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Name = "ComboBox28"
        '
        'ComboBox5
        '
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Name = "ComboBox5"
        '
        'ComboBox29
        '
        resources.ApplyResources(Me.ComboBox29, "ComboBox29")
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.ForeColor = System.Drawing.Color.Black
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Name = "ComboBox29"
        '
        'ComboBox114
        '
        resources.ApplyResources(Me.ComboBox114, "ComboBox114")
        Me.ComboBox114.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox114.ForeColor = System.Drawing.Color.Black
        Me.ComboBox114.FormattingEnabled = True
        Me.ComboBox114.Name = "ComboBox114"
        '
        'ComboBox30
        '
        resources.ApplyResources(Me.ComboBox30, "ComboBox30")
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.ForeColor = System.Drawing.Color.Black
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Name = "ComboBox30"
        '
        'ComboBox9
        '
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.ForeColor = System.Drawing.Color.Black
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Name = "ComboBox9"
        '
        'ComboBox31
        '
        resources.ApplyResources(Me.ComboBox31, "ComboBox31")
        Me.ComboBox31.ForeColor = System.Drawing.Color.Black
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Name = "ComboBox31"
        '
        'ComboBox7
        '
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Name = "ComboBox7"
        '
        'ComboBox32
        '
        resources.ApplyResources(Me.ComboBox32, "ComboBox32")
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox32.ForeColor = System.Drawing.Color.Black
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Name = "ComboBox32"
        '
        'ComboBox12
        '
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.ForeColor = System.Drawing.Color.Black
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Name = "ComboBox12"
        '
        'ComboBox33
        '
        resources.ApplyResources(Me.ComboBox33, "ComboBox33")
        Me.ComboBox33.ForeColor = System.Drawing.Color.Black
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Name = "ComboBox33"
        '
        'ComboBox3
        '
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Name = "ComboBox3"
        '
        'ComboBox34
        '
        resources.ApplyResources(Me.ComboBox34, "ComboBox34")
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox34.ForeColor = System.Drawing.Color.Black
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Name = "ComboBox34"
        '
        'ComboBox115
        '
        resources.ApplyResources(Me.ComboBox115, "ComboBox115")
        Me.ComboBox115.ForeColor = System.Drawing.Color.Black
        Me.ComboBox115.FormattingEnabled = True
        Me.ComboBox115.Name = "ComboBox115"
        '
        'ComboBox35
        '
        resources.ApplyResources(Me.ComboBox35, "ComboBox35")
        Me.ComboBox35.ForeColor = System.Drawing.Color.Black
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Name = "ComboBox35"
        '
        'ComboBox11
        '
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.ForeColor = System.Drawing.Color.Black
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Name = "ComboBox11"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Name = "Label14"
        '
        'ComboBox8
        '
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.ForeColor = System.Drawing.Color.Black
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Name = "ComboBox8"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Name = "Label16"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        '
        'ComboBox36
        '
        resources.ApplyResources(Me.ComboBox36, "ComboBox36")
        Me.ComboBox36.ForeColor = System.Drawing.Color.Black
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Name = "ComboBox36"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Name = "Label4"
        '
        'ComboBox4
        '
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Name = "ComboBox4"
        '
        'Frm_LA
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel4)
        Me.Name = "Frm_LA"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
