<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Output
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Output))
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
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
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox22 = New UserControl.MyCombobox()
        Me.ComboBox21 = New UserControl.MyCombobox()
        Me.ComboBox20 = New UserControl.MyCombobox()
        Me.ComboBox19 = New UserControl.MyCombobox()
        Me.ComboBox18 = New UserControl.MyCombobox()
        Me.ComboBox17 = New UserControl.MyCombobox()
        Me.ComboBox16 = New UserControl.MyCombobox()
        Me.ComboBox15 = New UserControl.MyCombobox()
        Me.ComboBox14 = New UserControl.MyCombobox()
        Me.ComboBox13 = New UserControl.MyCombobox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.cboStr_10 = New UserControl.MyCombobox()
        Me.cboStr_6 = New UserControl.MyCombobox()
        Me.cboStr_9 = New UserControl.MyCombobox()
        Me.cboStr_5 = New UserControl.MyCombobox()
        Me.cboStr_8 = New UserControl.MyCombobox()
        Me.cboStr_4 = New UserControl.MyCombobox()
        Me.cboStr_7 = New UserControl.MyCombobox()
        Me.cboStr_3 = New UserControl.MyCombobox()
        Me.cboStr_2 = New UserControl.MyCombobox()
        Me.cboStr_1 = New UserControl.MyCombobox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New UserControl.MyCombobox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox118 = New UserControl.MyCombobox()
        Me.ComboBox2 = New UserControl.MyCombobox()
        Me.ComboBox112 = New UserControl.MyCombobox()
        Me.ComboBox10 = New UserControl.MyCombobox()
        Me.ComboBox6 = New UserControl.MyCombobox()
        Me.ComboBox111 = New UserControl.MyCombobox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox117 = New UserControl.MyCombobox()
        Me.ComboBox5 = New UserControl.MyCombobox()
        Me.ComboBox114 = New UserControl.MyCombobox()
        Me.ComboBox9 = New UserControl.MyCombobox()
        Me.ComboBox121 = New UserControl.MyCombobox()
        Me.ComboBox7 = New UserControl.MyCombobox()
        Me.ComboBox12 = New UserControl.MyCombobox()
        Me.ComboBox120 = New UserControl.MyCombobox()
        Me.ComboBox3 = New UserControl.MyCombobox()
        Me.ComboBox115 = New UserControl.MyCombobox()
        Me.ComboBox11 = New UserControl.MyCombobox()
        Me.ComboBox8 = New UserControl.MyCombobox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New UserControl.MyCombobox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel15.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel15
        '
        resources.ApplyResources(Me.Panel15, "Panel15")
        Me.Panel15.Controls.Add(Me.Panel12)
        Me.Panel15.Controls.Add(Me.Panel1)
        Me.Panel15.Name = "Panel15"
        '
        'Panel12
        '
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Controls.Add(Me.Panel14)
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Name = "Panel12"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.CheckBox19)
        Me.Panel14.Controls.Add(Me.CheckBox17)
        Me.Panel14.Controls.Add(Me.CheckBox15)
        Me.Panel14.Controls.Add(Me.CheckBox13)
        Me.Panel14.Controls.Add(Me.CheckBox11)
        Me.Panel14.Controls.Add(Me.CheckBox9)
        Me.Panel14.Controls.Add(Me.CheckBox7)
        Me.Panel14.Controls.Add(Me.CheckBox5)
        Me.Panel14.Controls.Add(Me.CheckBox3)
        Me.Panel14.Controls.Add(Me.CheckBox2)
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.Name = "Panel14"
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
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
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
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
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.CheckBox20)
        Me.Panel13.Controls.Add(Me.CheckBox18)
        Me.Panel13.Controls.Add(Me.CheckBox16)
        Me.Panel13.Controls.Add(Me.CheckBox14)
        Me.Panel13.Controls.Add(Me.CheckBox12)
        Me.Panel13.Controls.Add(Me.CheckBox10)
        Me.Panel13.Controls.Add(Me.CheckBox8)
        Me.Panel13.Controls.Add(Me.CheckBox6)
        Me.Panel13.Controls.Add(Me.CheckBox4)
        Me.Panel13.Controls.Add(Me.CheckBox1)
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Name = "Panel13"
        '
        'CheckBox20
        '
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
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
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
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
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ComboBox22)
        Me.GroupBox1.Controls.Add(Me.ComboBox21)
        Me.GroupBox1.Controls.Add(Me.ComboBox20)
        Me.GroupBox1.Controls.Add(Me.ComboBox19)
        Me.GroupBox1.Controls.Add(Me.ComboBox18)
        Me.GroupBox1.Controls.Add(Me.ComboBox17)
        Me.GroupBox1.Controls.Add(Me.ComboBox16)
        Me.GroupBox1.Controls.Add(Me.ComboBox15)
        Me.GroupBox1.Controls.Add(Me.ComboBox14)
        Me.GroupBox1.Controls.Add(Me.ComboBox13)
        Me.GroupBox1.Controls.Add(Me.Panel11)
        Me.GroupBox1.Controls.Add(Me.Panel10)
        Me.GroupBox1.Controls.Add(Me.Panel9)
        Me.GroupBox1.Controls.Add(Me.Panel8)
        Me.GroupBox1.Controls.Add(Me.Panel7)
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.cboStr_10)
        Me.GroupBox1.Controls.Add(Me.cboStr_6)
        Me.GroupBox1.Controls.Add(Me.cboStr_9)
        Me.GroupBox1.Controls.Add(Me.cboStr_5)
        Me.GroupBox1.Controls.Add(Me.cboStr_8)
        Me.GroupBox1.Controls.Add(Me.cboStr_4)
        Me.GroupBox1.Controls.Add(Me.cboStr_7)
        Me.GroupBox1.Controls.Add(Me.cboStr_3)
        Me.GroupBox1.Controls.Add(Me.cboStr_2)
        Me.GroupBox1.Controls.Add(Me.cboStr_1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboBox118)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox112)
        Me.GroupBox1.Controls.Add(Me.ComboBox10)
        Me.GroupBox1.Controls.Add(Me.ComboBox6)
        Me.GroupBox1.Controls.Add(Me.ComboBox111)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox117)
        Me.GroupBox1.Controls.Add(Me.ComboBox5)
        Me.GroupBox1.Controls.Add(Me.ComboBox114)
        Me.GroupBox1.Controls.Add(Me.ComboBox9)
        Me.GroupBox1.Controls.Add(Me.ComboBox121)
        Me.GroupBox1.Controls.Add(Me.ComboBox7)
        Me.GroupBox1.Controls.Add(Me.ComboBox12)
        Me.GroupBox1.Controls.Add(Me.ComboBox120)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.ComboBox115)
        Me.GroupBox1.Controls.Add(Me.ComboBox11)
        Me.GroupBox1.Controls.Add(Me.ComboBox8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.Controls.Add(Me.Label8)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Name = "Label40"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Name = "Label39"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Name = "Label38"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Name = "Label37"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Name = "Label36"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Name = "Label34"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Name = "Label33"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Name = "Label32"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.Color.Blue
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
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Name = "Label12"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Name = "Label11"
        '
        'ComboBox22
        '
        DirectCast(Me.ComboBox22, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ComboBox22, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.ComboBox22, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        DirectCast(Me.ComboBox22, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.ComboBox22, System.Windows.Forms.Control).Name = "ComboBox22"
        '
        'ComboBox21
        '
        DirectCast(Me.ComboBox21, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ComboBox21, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.ComboBox21, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        DirectCast(Me.ComboBox21, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.ComboBox21, System.Windows.Forms.Control).Name = "ComboBox21"
        '
        'ComboBox20
        '
        DirectCast(Me.ComboBox20, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ComboBox20, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.ComboBox20, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        DirectCast(Me.ComboBox20, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.ComboBox20, System.Windows.Forms.Control).Name = "ComboBox20"
        '
        'ComboBox19
        '
        DirectCast(Me.ComboBox19, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ComboBox19, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.ComboBox19, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        DirectCast(Me.ComboBox19, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.ComboBox19, System.Windows.Forms.Control).Name = "ComboBox19"
        '
        'ComboBox18
        '
        DirectCast(Me.ComboBox18, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ComboBox18, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.ComboBox18, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        DirectCast(Me.ComboBox18, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.ComboBox18, System.Windows.Forms.Control).Name = "ComboBox18"
        '
        'ComboBox17
        '
        DirectCast(Me.ComboBox17, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ComboBox17, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.ComboBox17, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        DirectCast(Me.ComboBox17, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.ComboBox17, System.Windows.Forms.Control).Name = "ComboBox17"
        '
        'ComboBox16
        '
        DirectCast(Me.ComboBox16, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ComboBox16, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.ComboBox16, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        DirectCast(Me.ComboBox16, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.ComboBox16, System.Windows.Forms.Control).Name = "ComboBox16"
        '
        'ComboBox15
        '
        DirectCast(Me.ComboBox15, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ComboBox15, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.ComboBox15, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        DirectCast(Me.ComboBox15, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.ComboBox15, System.Windows.Forms.Control).Name = "ComboBox15"
        '
        'ComboBox14
        '
        DirectCast(Me.ComboBox14, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ComboBox14, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.ComboBox14, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        DirectCast(Me.ComboBox14, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.ComboBox14, System.Windows.Forms.Control).Name = "ComboBox14"
        '
        'ComboBox13
        '
        DirectCast(Me.ComboBox13, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ComboBox13, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.ComboBox13, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        DirectCast(Me.ComboBox13, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.ComboBox13, System.Windows.Forms.Control).Name = "ComboBox13"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.RadioButton19)
        Me.Panel11.Controls.Add(Me.RadioButton20)
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Name = "Panel11"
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
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.RadioButton17)
        Me.Panel10.Controls.Add(Me.RadioButton18)
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Name = "Panel10"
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
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.RadioButton15)
        Me.Panel9.Controls.Add(Me.RadioButton16)
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Name = "Panel9"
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
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.RadioButton13)
        Me.Panel8.Controls.Add(Me.RadioButton14)
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Name = "Panel8"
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
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.RadioButton11)
        Me.Panel7.Controls.Add(Me.RadioButton12)
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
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
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RadioButton9)
        Me.Panel6.Controls.Add(Me.RadioButton10)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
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
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RadioButton7)
        Me.Panel5.Controls.Add(Me.RadioButton8)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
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
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RadioButton5)
        Me.Panel4.Controls.Add(Me.RadioButton6)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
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
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadioButton3)
        Me.Panel3.Controls.Add(Me.RadioButton4)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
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
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadioButton2)
        Me.Panel2.Controls.Add(Me.RadioButton1)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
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
        'cboStr_10
        '
        DirectCast(Me.cboStr_10, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.cboStr_10, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.cboStr_10, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_10, "cboStr_10")
        DirectCast(Me.cboStr_10, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.cboStr_10, System.Windows.Forms.Control).Name = "cboStr_10"
        '
        'cboStr_6
        '
        DirectCast(Me.cboStr_6, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.cboStr_6, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.cboStr_6, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_6, "cboStr_6")
        DirectCast(Me.cboStr_6, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.cboStr_6, System.Windows.Forms.Control).Name = "cboStr_6"
        '
        'cboStr_9
        '
        DirectCast(Me.cboStr_9, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.cboStr_9, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.cboStr_9, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_9, "cboStr_9")
        DirectCast(Me.cboStr_9, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.cboStr_9, System.Windows.Forms.Control).Name = "cboStr_9"
        '
        'cboStr_5
        '
        DirectCast(Me.cboStr_5, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.cboStr_5, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.cboStr_5, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_5, "cboStr_5")
        DirectCast(Me.cboStr_5, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.cboStr_5, System.Windows.Forms.Control).Name = "cboStr_5"
        '
        'cboStr_8
        '
        DirectCast(Me.cboStr_8, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.cboStr_8, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.cboStr_8, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_8, "cboStr_8")
        DirectCast(Me.cboStr_8, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.cboStr_8, System.Windows.Forms.Control).Name = "cboStr_8"
        '
        'cboStr_4
        '
        DirectCast(Me.cboStr_4, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.cboStr_4, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.cboStr_4, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_4, "cboStr_4")
        DirectCast(Me.cboStr_4, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.cboStr_4, System.Windows.Forms.Control).Name = "cboStr_4"
        '
        'cboStr_7
        '
        DirectCast(Me.cboStr_7, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.cboStr_7, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.cboStr_7, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_7, "cboStr_7")
        DirectCast(Me.cboStr_7, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.cboStr_7, System.Windows.Forms.Control).Name = "cboStr_7"
        '
        'cboStr_3
        '
        DirectCast(Me.cboStr_3, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.cboStr_3, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.cboStr_3, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_3, "cboStr_3")
        DirectCast(Me.cboStr_3, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.cboStr_3, System.Windows.Forms.Control).Name = "cboStr_3"
        '
        'cboStr_2
        '
        DirectCast(Me.cboStr_2, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.cboStr_2, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.cboStr_2, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_2, "cboStr_2")
        DirectCast(Me.cboStr_2, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.cboStr_2, System.Windows.Forms.Control).Name = "cboStr_2"
        '
        'cboStr_1
        '
        DirectCast(Me.cboStr_1, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.cboStr_1, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        DirectCast(Me.cboStr_1, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_1, "cboStr_1")
        DirectCast(Me.cboStr_1, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.SystemColors.WindowText
        CType(Me.cboStr_1, System.Windows.Forms.Control).Name = "cboStr_1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Name = "Label3"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        '
        'ComboBox118
        '
        resources.ApplyResources(Me.ComboBox118, "ComboBox118")
        Me.ComboBox118.ForeColor = System.Drawing.Color.Black
        Me.ComboBox118.FormattingEnabled = True
        Me.ComboBox118.Name = "ComboBox118"
        '
        'ComboBox2
        '
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        '
        'ComboBox112
        '
        resources.ApplyResources(Me.ComboBox112, "ComboBox112")
        Me.ComboBox112.ForeColor = System.Drawing.Color.Black
        Me.ComboBox112.FormattingEnabled = True
        Me.ComboBox112.Name = "ComboBox112"
        '
        'ComboBox10
        '
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.ForeColor = System.Drawing.Color.Black
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Name = "ComboBox10"
        '
        'ComboBox6
        '
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Name = "ComboBox6"
        '
        'ComboBox111
        '
        Me.ComboBox111.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox111, "ComboBox111")
        Me.ComboBox111.ForeColor = System.Drawing.Color.Black
        Me.ComboBox111.FormattingEnabled = True
        Me.ComboBox111.Name = "ComboBox111"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'ComboBox117
        '
        Me.ComboBox117.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox117, "ComboBox117")
        Me.ComboBox117.ForeColor = System.Drawing.Color.Black
        Me.ComboBox117.FormattingEnabled = True
        Me.ComboBox117.Name = "ComboBox117"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Name = "ComboBox5"
        '
        'ComboBox114
        '
        Me.ComboBox114.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox114, "ComboBox114")
        Me.ComboBox114.ForeColor = System.Drawing.Color.Black
        Me.ComboBox114.FormattingEnabled = True
        Me.ComboBox114.Name = "ComboBox114"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.ForeColor = System.Drawing.Color.Black
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Name = "ComboBox9"
        '
        'ComboBox121
        '
        resources.ApplyResources(Me.ComboBox121, "ComboBox121")
        Me.ComboBox121.ForeColor = System.Drawing.Color.Black
        Me.ComboBox121.FormattingEnabled = True
        Me.ComboBox121.Name = "ComboBox121"
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Name = "ComboBox7"
        '
        'ComboBox12
        '
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.ForeColor = System.Drawing.Color.Black
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Name = "ComboBox12"
        '
        'ComboBox120
        '
        Me.ComboBox120.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox120, "ComboBox120")
        Me.ComboBox120.ForeColor = System.Drawing.Color.Black
        Me.ComboBox120.FormattingEnabled = True
        Me.ComboBox120.Name = "ComboBox120"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Name = "ComboBox3"
        '
        'ComboBox115
        '
        resources.ApplyResources(Me.ComboBox115, "ComboBox115")
        Me.ComboBox115.ForeColor = System.Drawing.Color.Black
        Me.ComboBox115.FormattingEnabled = True
        Me.ComboBox115.Name = "ComboBox115"
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.ForeColor = System.Drawing.Color.Black
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Name = "ComboBox11"
        '
        'ComboBox8
        '
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.ForeColor = System.Drawing.Color.Black
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Name = "ComboBox8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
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
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        'Frm_Output
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel15)
        Me.Name = "Frm_Output"
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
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
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboStr_10 As UserControl.MyCombobox
    Friend WithEvents cboStr_6 As UserControl.MyCombobox
    Friend WithEvents cboStr_9 As UserControl.MyCombobox
    Friend WithEvents cboStr_5 As UserControl.MyCombobox
    Friend WithEvents cboStr_8 As UserControl.MyCombobox
    Friend WithEvents cboStr_4 As UserControl.MyCombobox
    Friend WithEvents cboStr_7 As UserControl.MyCombobox
    Friend WithEvents cboStr_3 As UserControl.MyCombobox
    Friend WithEvents cboStr_2 As UserControl.MyCombobox
    Friend WithEvents cboStr_1 As UserControl.MyCombobox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As UserControl.MyCombobox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox111 As UserControl.MyCombobox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox117 As UserControl.MyCombobox
    Friend WithEvents ComboBox5 As UserControl.MyCombobox
    Friend WithEvents ComboBox114 As UserControl.MyCombobox
    Friend WithEvents ComboBox9 As UserControl.MyCombobox
    Friend WithEvents ComboBox7 As UserControl.MyCombobox
    Friend WithEvents ComboBox120 As UserControl.MyCombobox
    Friend WithEvents ComboBox3 As UserControl.MyCombobox
    Friend WithEvents ComboBox11 As UserControl.MyCombobox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
