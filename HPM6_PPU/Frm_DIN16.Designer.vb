<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_DIN16
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_DIN16))
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me._Frame2_16 = New System.Windows.Forms.GroupBox()
        Me.LabelD8 = New System.Windows.Forms.Label()
        Me.LabelD7 = New System.Windows.Forms.Label()
        Me.LabelD6 = New System.Windows.Forms.Label()
        Me.LabelD5 = New System.Windows.Forms.Label()
        Me.LabelD4 = New System.Windows.Forms.Label()
        Me.LabelD3 = New System.Windows.Forms.Label()
        Me.LabelD2 = New System.Windows.Forms.Label()
        Me.LabelD1 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New UserControl.MyCombobox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.lblDelay_8 = New System.Windows.Forms.Label()
        Me.cboStr_8 = New UserControl.MyCombobox()
        Me.cboInput_8 = New UserControl.MyCombobox()
        Me.cboInputAv_8 = New UserControl.MyCombobox()
        Me.cboInputRanage_8 = New UserControl.MyCombobox()
        Me.cboAction_8 = New UserControl.MyCombobox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TrackBar8 = New UserControl.MyTrackBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New UserControl.MyCombobox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.lblDelay_7 = New System.Windows.Forms.Label()
        Me.cboStr_7 = New UserControl.MyCombobox()
        Me.cboInput_7 = New UserControl.MyCombobox()
        Me.cboInputAv_7 = New UserControl.MyCombobox()
        Me.cboInputRanage_7 = New UserControl.MyCombobox()
        Me.cboAction_7 = New UserControl.MyCombobox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TrackBar7 = New UserControl.MyTrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New UserControl.MyCombobox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.lblDelay_6 = New System.Windows.Forms.Label()
        Me.cboStr_6 = New UserControl.MyCombobox()
        Me.cboInput_6 = New UserControl.MyCombobox()
        Me.cboInputAv_6 = New UserControl.MyCombobox()
        Me.cboInputRanage_6 = New UserControl.MyCombobox()
        Me.cboAction_6 = New UserControl.MyCombobox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TrackBar6 = New UserControl.MyTrackBar()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New UserControl.MyCombobox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.lblDelay_5 = New System.Windows.Forms.Label()
        Me.cboStr_5 = New UserControl.MyCombobox()
        Me.cboInput_5 = New UserControl.MyCombobox()
        Me.cboInputAv_5 = New UserControl.MyCombobox()
        Me.cboInputRanage_5 = New UserControl.MyCombobox()
        Me.cboAction_5 = New UserControl.MyCombobox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TrackBar5 = New UserControl.MyTrackBar()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New UserControl.MyCombobox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.lblDelay_4 = New System.Windows.Forms.Label()
        Me.cboStr_4 = New UserControl.MyCombobox()
        Me.cboInput_4 = New UserControl.MyCombobox()
        Me.cboInputAv_4 = New UserControl.MyCombobox()
        Me.cboInputRanage_4 = New UserControl.MyCombobox()
        Me.cboAction_4 = New UserControl.MyCombobox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TrackBar4 = New UserControl.MyTrackBar()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New UserControl.MyCombobox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.lblDelay_3 = New System.Windows.Forms.Label()
        Me.cboStr_3 = New UserControl.MyCombobox()
        Me.cboInput_3 = New UserControl.MyCombobox()
        Me.cboInputAv_3 = New UserControl.MyCombobox()
        Me.cboInputRanage_3 = New UserControl.MyCombobox()
        Me.cboAction_3 = New UserControl.MyCombobox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TrackBar3 = New UserControl.MyTrackBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New UserControl.MyCombobox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.lblDelay_2 = New System.Windows.Forms.Label()
        Me.cboStr_2 = New UserControl.MyCombobox()
        Me.cboInput_2 = New UserControl.MyCombobox()
        Me.cboInputAv_2 = New UserControl.MyCombobox()
        Me.cboInputRanage_2 = New UserControl.MyCombobox()
        Me.cboAction_2 = New UserControl.MyCombobox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TrackBar2 = New UserControl.MyTrackBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New UserControl.MyCombobox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.cboInput_1 = New UserControl.MyCombobox()
        Me.cboInputAv_1 = New UserControl.MyCombobox()
        Me.lblDelay_1 = New System.Windows.Forms.Label()
        Me.cboStr_1 = New UserControl.MyCombobox()
        Me.cboInputRanage_1 = New UserControl.MyCombobox()
        Me.cboAction_1 = New UserControl.MyCombobox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New UserControl.MyTrackBar()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me._Frame2_16.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Controls.Add(Me.Panel1)
        Me.Panel5.Name = "Panel5"
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Name = "Panel2"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.CheckBox35)
        Me.Panel4.Controls.Add(Me.CheckBox33)
        Me.Panel4.Controls.Add(Me.CheckBox31)
        Me.Panel4.Controls.Add(Me.CheckBox29)
        Me.Panel4.Controls.Add(Me.CheckBox27)
        Me.Panel4.Controls.Add(Me.CheckBox25)
        Me.Panel4.Controls.Add(Me.CheckBox23)
        Me.Panel4.Controls.Add(Me.CheckBox22)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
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
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.CheckBox36)
        Me.Panel3.Controls.Add(Me.CheckBox34)
        Me.Panel3.Controls.Add(Me.CheckBox32)
        Me.Panel3.Controls.Add(Me.CheckBox30)
        Me.Panel3.Controls.Add(Me.CheckBox28)
        Me.Panel3.Controls.Add(Me.CheckBox26)
        Me.Panel3.Controls.Add(Me.CheckBox24)
        Me.Panel3.Controls.Add(Me.CheckBox21)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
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
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me._Frame2_16)
        Me.Panel1.Name = "Panel1"
        '
        '_Frame2_16
        '
        Me._Frame2_16.Controls.Add(Me.LabelD8)
        Me._Frame2_16.Controls.Add(Me.LabelD7)
        Me._Frame2_16.Controls.Add(Me.LabelD6)
        Me._Frame2_16.Controls.Add(Me.LabelD5)
        Me._Frame2_16.Controls.Add(Me.LabelD4)
        Me._Frame2_16.Controls.Add(Me.LabelD3)
        Me._Frame2_16.Controls.Add(Me.LabelD2)
        Me._Frame2_16.Controls.Add(Me.LabelD1)
        Me._Frame2_16.Controls.Add(Me.Label32)
        Me._Frame2_16.Controls.Add(Me.Label28)
        Me._Frame2_16.Controls.Add(Me.Label17)
        Me._Frame2_16.Controls.Add(Me.Label16)
        Me._Frame2_16.Controls.Add(Me.Label15)
        Me._Frame2_16.Controls.Add(Me.Label14)
        Me._Frame2_16.Controls.Add(Me.Label13)
        Me._Frame2_16.Controls.Add(Me.GroupBox8)
        Me._Frame2_16.Controls.Add(Me.GroupBox2)
        Me._Frame2_16.Controls.Add(Me.Label12)
        Me._Frame2_16.Controls.Add(Me.GroupBox7)
        Me._Frame2_16.Controls.Add(Me.GroupBox6)
        Me._Frame2_16.Controls.Add(Me.GroupBox5)
        Me._Frame2_16.Controls.Add(Me.GroupBox4)
        Me._Frame2_16.Controls.Add(Me.GroupBox3)
        Me._Frame2_16.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me._Frame2_16, "_Frame2_16")
        Me._Frame2_16.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_16.Name = "_Frame2_16"
        Me._Frame2_16.TabStop = False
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
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Name = "Label32"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Name = "Label28"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Name = "Label17"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Name = "Label16"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Name = "Label14"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.ComboBox8)
        Me.GroupBox8.Controls.Add(Me.CheckBox15)
        Me.GroupBox8.Controls.Add(Me.CheckBox16)
        Me.GroupBox8.Controls.Add(Me.lblDelay_8)
        Me.GroupBox8.Controls.Add(Me.cboStr_8)
        Me.GroupBox8.Controls.Add(Me.cboInput_8)
        Me.GroupBox8.Controls.Add(Me.cboInputAv_8)
        Me.GroupBox8.Controls.Add(Me.cboInputRanage_8)
        Me.GroupBox8.Controls.Add(Me.cboAction_8)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.TrackBar8)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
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
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox8.Name = "ComboBox8"
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.ForeColor = System.Drawing.Color.Black
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.ForeColor = System.Drawing.Color.Black
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'lblDelay_8
        '
        resources.ApplyResources(Me.lblDelay_8, "lblDelay_8")
        Me.lblDelay_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDelay_8.Name = "lblDelay_8"
        '
        'cboStr_8
        '
        Me.cboStr_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_8, "cboStr_8")
        Me.cboStr_8.Name = "cboStr_8"
        '
        'cboInput_8
        '
        Me.cboInput_8.BackColor = System.Drawing.SystemColors.Window
        Me.cboInput_8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cboInput_8, "cboInput_8")
        Me.cboInput_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInput_8.Name = "cboInput_8"
        '
        'cboInputAv_8
        '
        Me.cboInputAv_8.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputAv_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputAv_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputAv_8, "cboInputAv_8")
        Me.cboInputAv_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputAv_8.Name = "cboInputAv_8"
        '
        'cboInputRanage_8
        '
        Me.cboInputRanage_8.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputRanage_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputRanage_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputRanage_8, "cboInputRanage_8")
        Me.cboInputRanage_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputRanage_8.Name = "cboInputRanage_8"
        '
        'cboAction_8
        '
        Me.cboAction_8.BackColor = System.Drawing.SystemColors.Window
        Me.cboAction_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAction_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboAction_8, "cboAction_8")
        Me.cboAction_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAction_8.Name = "cboAction_8"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Name = "Label30"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Name = "Label31"
        '
        'TrackBar8
        '
        resources.ApplyResources(Me.TrackBar8, "TrackBar8")
        Me.TrackBar8.LargeChange = 1
        Me.TrackBar8.Maximum = 600
        Me.TrackBar8.Name = "TrackBar8"
        Me.TrackBar8.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.ComboBox7)
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Controls.Add(Me.CheckBox14)
        Me.GroupBox2.Controls.Add(Me.lblDelay_7)
        Me.GroupBox2.Controls.Add(Me.cboStr_7)
        Me.GroupBox2.Controls.Add(Me.cboInput_7)
        Me.GroupBox2.Controls.Add(Me.cboInputAv_7)
        Me.GroupBox2.Controls.Add(Me.cboInputRanage_7)
        Me.GroupBox2.Controls.Add(Me.cboAction_7)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.TrackBar7)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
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
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox7.Name = "ComboBox7"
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
        'lblDelay_7
        '
        resources.ApplyResources(Me.lblDelay_7, "lblDelay_7")
        Me.lblDelay_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDelay_7.Name = "lblDelay_7"
        '
        'cboStr_7
        '
        Me.cboStr_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_7, "cboStr_7")
        Me.cboStr_7.Name = "cboStr_7"
        '
        'cboInput_7
        '
        Me.cboInput_7.BackColor = System.Drawing.SystemColors.Window
        Me.cboInput_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cboInput_7, "cboInput_7")
        Me.cboInput_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInput_7.Name = "cboInput_7"
        '
        'cboInputAv_7
        '
        Me.cboInputAv_7.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputAv_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputAv_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputAv_7, "cboInputAv_7")
        Me.cboInputAv_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputAv_7.Name = "cboInputAv_7"
        '
        'cboInputRanage_7
        '
        Me.cboInputRanage_7.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputRanage_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputRanage_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputRanage_7, "cboInputRanage_7")
        Me.cboInputRanage_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputRanage_7.Name = "cboInputRanage_7"
        '
        'cboAction_7
        '
        Me.cboAction_7.BackColor = System.Drawing.SystemColors.Window
        Me.cboAction_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAction_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboAction_7, "cboAction_7")
        Me.cboAction_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAction_7.Name = "cboAction_7"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Name = "Label26"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Name = "Label27"
        '
        'TrackBar7
        '
        resources.ApplyResources(Me.TrackBar7, "TrackBar7")
        Me.TrackBar7.LargeChange = 1
        Me.TrackBar7.Maximum = 600
        Me.TrackBar7.Name = "TrackBar7"
        Me.TrackBar7.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Name = "Label12"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.ComboBox6)
        Me.GroupBox7.Controls.Add(Me.CheckBox11)
        Me.GroupBox7.Controls.Add(Me.CheckBox12)
        Me.GroupBox7.Controls.Add(Me.lblDelay_6)
        Me.GroupBox7.Controls.Add(Me.cboStr_6)
        Me.GroupBox7.Controls.Add(Me.cboInput_6)
        Me.GroupBox7.Controls.Add(Me.cboInputAv_6)
        Me.GroupBox7.Controls.Add(Me.cboInputRanage_6)
        Me.GroupBox7.Controls.Add(Me.cboAction_6)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.TrackBar6)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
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
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox6.Name = "ComboBox6"
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.ForeColor = System.Drawing.Color.Black
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.ForeColor = System.Drawing.Color.Black
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'lblDelay_6
        '
        resources.ApplyResources(Me.lblDelay_6, "lblDelay_6")
        Me.lblDelay_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDelay_6.Name = "lblDelay_6"
        '
        'cboStr_6
        '
        Me.cboStr_6.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_6, "cboStr_6")
        Me.cboStr_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_6.Name = "cboStr_6"
        '
        'cboInput_6
        '
        Me.cboInput_6.BackColor = System.Drawing.SystemColors.Window
        Me.cboInput_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cboInput_6, "cboInput_6")
        Me.cboInput_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInput_6.Name = "cboInput_6"
        '
        'cboInputAv_6
        '
        Me.cboInputAv_6.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputAv_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputAv_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputAv_6, "cboInputAv_6")
        Me.cboInputAv_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputAv_6.Name = "cboInputAv_6"
        '
        'cboInputRanage_6
        '
        Me.cboInputRanage_6.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputRanage_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputRanage_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputRanage_6, "cboInputRanage_6")
        Me.cboInputRanage_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputRanage_6.Name = "cboInputRanage_6"
        '
        'cboAction_6
        '
        Me.cboAction_6.BackColor = System.Drawing.SystemColors.Window
        Me.cboAction_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAction_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboAction_6, "cboAction_6")
        Me.cboAction_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAction_6.Name = "cboAction_6"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Name = "Label24"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Name = "Label11"
        '
        'TrackBar6
        '
        resources.ApplyResources(Me.TrackBar6, "TrackBar6")
        Me.TrackBar6.LargeChange = 1
        Me.TrackBar6.Maximum = 600
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.ComboBox5)
        Me.GroupBox6.Controls.Add(Me.CheckBox9)
        Me.GroupBox6.Controls.Add(Me.CheckBox10)
        Me.GroupBox6.Controls.Add(Me.lblDelay_5)
        Me.GroupBox6.Controls.Add(Me.cboStr_5)
        Me.GroupBox6.Controls.Add(Me.cboInput_5)
        Me.GroupBox6.Controls.Add(Me.cboInputAv_5)
        Me.GroupBox6.Controls.Add(Me.cboInputRanage_5)
        Me.GroupBox6.Controls.Add(Me.cboAction_5)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.TrackBar5)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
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
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox5.Name = "ComboBox5"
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
        'lblDelay_5
        '
        resources.ApplyResources(Me.lblDelay_5, "lblDelay_5")
        Me.lblDelay_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDelay_5.Name = "lblDelay_5"
        '
        'cboStr_5
        '
        Me.cboStr_5.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_5, "cboStr_5")
        Me.cboStr_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_5.Name = "cboStr_5"
        '
        'cboInput_5
        '
        Me.cboInput_5.BackColor = System.Drawing.SystemColors.Window
        Me.cboInput_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cboInput_5, "cboInput_5")
        Me.cboInput_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInput_5.Name = "cboInput_5"
        '
        'cboInputAv_5
        '
        Me.cboInputAv_5.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputAv_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputAv_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputAv_5, "cboInputAv_5")
        Me.cboInputAv_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputAv_5.Name = "cboInputAv_5"
        '
        'cboInputRanage_5
        '
        Me.cboInputRanage_5.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputRanage_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputRanage_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputRanage_5, "cboInputRanage_5")
        Me.cboInputRanage_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputRanage_5.Name = "cboInputRanage_5"
        '
        'cboAction_5
        '
        Me.cboAction_5.BackColor = System.Drawing.SystemColors.Window
        Me.cboAction_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAction_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboAction_5, "cboAction_5")
        Me.cboAction_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAction_5.Name = "cboAction_5"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Name = "Label23"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Name = "Label9"
        '
        'TrackBar5
        '
        resources.ApplyResources(Me.TrackBar5, "TrackBar5")
        Me.TrackBar5.LargeChange = 1
        Me.TrackBar5.Maximum = 600
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.ComboBox4)
        Me.GroupBox5.Controls.Add(Me.CheckBox7)
        Me.GroupBox5.Controls.Add(Me.CheckBox8)
        Me.GroupBox5.Controls.Add(Me.lblDelay_4)
        Me.GroupBox5.Controls.Add(Me.cboStr_4)
        Me.GroupBox5.Controls.Add(Me.cboInput_4)
        Me.GroupBox5.Controls.Add(Me.cboInputAv_4)
        Me.GroupBox5.Controls.Add(Me.cboInputRanage_4)
        Me.GroupBox5.Controls.Add(Me.cboAction_4)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.TrackBar4)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Name = "Label29"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Name = "Label25"
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox4.Name = "ComboBox4"
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.ForeColor = System.Drawing.Color.Black
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.ForeColor = System.Drawing.Color.Black
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'lblDelay_4
        '
        resources.ApplyResources(Me.lblDelay_4, "lblDelay_4")
        Me.lblDelay_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDelay_4.Name = "lblDelay_4"
        '
        'cboStr_4
        '
        Me.cboStr_4.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_4, "cboStr_4")
        Me.cboStr_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_4.Name = "cboStr_4"
        '
        'cboInput_4
        '
        Me.cboInput_4.BackColor = System.Drawing.SystemColors.Window
        Me.cboInput_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cboInput_4, "cboInput_4")
        Me.cboInput_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInput_4.Name = "cboInput_4"
        '
        'cboInputAv_4
        '
        Me.cboInputAv_4.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputAv_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputAv_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputAv_4, "cboInputAv_4")
        Me.cboInputAv_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputAv_4.Name = "cboInputAv_4"
        '
        'cboInputRanage_4
        '
        Me.cboInputRanage_4.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputRanage_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputRanage_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputRanage_4, "cboInputRanage_4")
        Me.cboInputRanage_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputRanage_4.Name = "cboInputRanage_4"
        '
        'cboAction_4
        '
        Me.cboAction_4.BackColor = System.Drawing.SystemColors.Window
        Me.cboAction_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAction_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboAction_4, "cboAction_4")
        Me.cboAction_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAction_4.Name = "cboAction_4"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Name = "Label22"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Name = "Label7"
        '
        'TrackBar4
        '
        resources.ApplyResources(Me.TrackBar4, "TrackBar4")
        Me.TrackBar4.LargeChange = 1
        Me.TrackBar4.Maximum = 600
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.ComboBox3)
        Me.GroupBox4.Controls.Add(Me.CheckBox5)
        Me.GroupBox4.Controls.Add(Me.CheckBox6)
        Me.GroupBox4.Controls.Add(Me.lblDelay_3)
        Me.GroupBox4.Controls.Add(Me.cboStr_3)
        Me.GroupBox4.Controls.Add(Me.cboInput_3)
        Me.GroupBox4.Controls.Add(Me.cboInputAv_3)
        Me.GroupBox4.Controls.Add(Me.cboInputRanage_3)
        Me.GroupBox4.Controls.Add(Me.cboAction_3)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.TrackBar3)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Name = "Label10"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Name = "Label8"
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox3.Name = "ComboBox3"
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.Black
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.ForeColor = System.Drawing.Color.Black
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'lblDelay_3
        '
        resources.ApplyResources(Me.lblDelay_3, "lblDelay_3")
        Me.lblDelay_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDelay_3.Name = "lblDelay_3"
        '
        'cboStr_3
        '
        Me.cboStr_3.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_3, "cboStr_3")
        Me.cboStr_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_3.Name = "cboStr_3"
        '
        'cboInput_3
        '
        Me.cboInput_3.BackColor = System.Drawing.SystemColors.Window
        Me.cboInput_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cboInput_3, "cboInput_3")
        Me.cboInput_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInput_3.Name = "cboInput_3"
        '
        'cboInputAv_3
        '
        Me.cboInputAv_3.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputAv_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputAv_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputAv_3, "cboInputAv_3")
        Me.cboInputAv_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputAv_3.Name = "cboInputAv_3"
        '
        'cboInputRanage_3
        '
        Me.cboInputRanage_3.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputRanage_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputRanage_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputRanage_3, "cboInputRanage_3")
        Me.cboInputRanage_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputRanage_3.Name = "cboInputRanage_3"
        '
        'cboAction_3
        '
        Me.cboAction_3.BackColor = System.Drawing.SystemColors.Window
        Me.cboAction_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAction_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboAction_3, "cboAction_3")
        Me.cboAction_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAction_3.Name = "cboAction_3"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Name = "Label21"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Name = "Label5"
        '
        'TrackBar3
        '
        resources.ApplyResources(Me.TrackBar3, "TrackBar3")
        Me.TrackBar3.LargeChange = 1
        Me.TrackBar3.Maximum = 600
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.lblDelay_2)
        Me.GroupBox3.Controls.Add(Me.cboStr_2)
        Me.GroupBox3.Controls.Add(Me.cboInput_2)
        Me.GroupBox3.Controls.Add(Me.cboInputAv_2)
        Me.GroupBox3.Controls.Add(Me.cboInputRanage_2)
        Me.GroupBox3.Controls.Add(Me.cboAction_2)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.TrackBar2)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Name = "Label6"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Name = "Label4"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox2.Name = "ComboBox2"
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'lblDelay_2
        '
        resources.ApplyResources(Me.lblDelay_2, "lblDelay_2")
        Me.lblDelay_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDelay_2.Name = "lblDelay_2"
        '
        'cboStr_2
        '
        Me.cboStr_2.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_2, "cboStr_2")
        Me.cboStr_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_2.Name = "cboStr_2"
        '
        'cboInput_2
        '
        Me.cboInput_2.BackColor = System.Drawing.SystemColors.Window
        Me.cboInput_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cboInput_2, "cboInput_2")
        Me.cboInput_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInput_2.Name = "cboInput_2"
        '
        'cboInputAv_2
        '
        Me.cboInputAv_2.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputAv_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputAv_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputAv_2, "cboInputAv_2")
        Me.cboInputAv_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputAv_2.Name = "cboInputAv_2"
        '
        'cboInputRanage_2
        '
        Me.cboInputRanage_2.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputRanage_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputRanage_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputRanage_2, "cboInputRanage_2")
        Me.cboInputRanage_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputRanage_2.Name = "cboInputRanage_2"
        '
        'cboAction_2
        '
        Me.cboAction_2.BackColor = System.Drawing.SystemColors.Window
        Me.cboAction_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAction_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboAction_2, "cboAction_2")
        Me.cboAction_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAction_2.Name = "cboAction_2"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Name = "Label20"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Name = "Label3"
        '
        'TrackBar2
        '
        resources.ApplyResources(Me.TrackBar2, "TrackBar2")
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Maximum = 600
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.cboInput_1)
        Me.GroupBox1.Controls.Add(Me.cboInputAv_1)
        Me.GroupBox1.Controls.Add(Me.lblDelay_1)
        Me.GroupBox1.Controls.Add(Me.cboStr_1)
        Me.GroupBox1.Controls.Add(Me.cboInputRanage_1)
        Me.GroupBox1.Controls.Add(Me.cboAction_1)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TrackBar1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Name = "Label1"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Name = "ComboBox1"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'cboInput_1
        '
        Me.cboInput_1.BackColor = System.Drawing.SystemColors.Window
        Me.cboInput_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cboInput_1, "cboInput_1")
        Me.cboInput_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInput_1.Name = "cboInput_1"
        '
        'cboInputAv_1
        '
        Me.cboInputAv_1.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputAv_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputAv_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputAv_1, "cboInputAv_1")
        Me.cboInputAv_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputAv_1.Name = "cboInputAv_1"
        '
        'lblDelay_1
        '
        resources.ApplyResources(Me.lblDelay_1, "lblDelay_1")
        Me.lblDelay_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDelay_1.Name = "lblDelay_1"
        '
        'cboStr_1
        '
        Me.cboStr_1.BackColor = System.Drawing.SystemColors.Window
        Me.cboStr_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStr_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.cboStr_1, "cboStr_1")
        Me.cboStr_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboStr_1.Name = "cboStr_1"
        '
        'cboInputRanage_1
        '
        Me.cboInputRanage_1.BackColor = System.Drawing.SystemColors.Window
        Me.cboInputRanage_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInputRanage_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboInputRanage_1, "cboInputRanage_1")
        Me.cboInputRanage_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInputRanage_1.Name = "cboInputRanage_1"
        '
        'cboAction_1
        '
        Me.cboAction_1.BackColor = System.Drawing.SystemColors.Window
        Me.cboAction_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAction_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboAction_1, "cboAction_1")
        Me.cboAction_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAction_1.Name = "cboAction_1"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Name = "Label19"
        '
        'TrackBar1
        '
        resources.ApplyResources(Me.TrackBar1, "TrackBar1")
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Maximum = 600
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Frm_DIN16
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel5)
        Me.Name = "Frm_DIN16"
        Me.Panel5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me._Frame2_16.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Frame2_16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblDelay_8 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblDelay_7 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblDelay_6 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblDelay_5 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblDelay_4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblDelay_3 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblDelay_2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDelay_1 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
