Partial Class Frm_PLC_CommRT
    Inherits System.Windows.Forms.Form

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_PLC_CommRT))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ComboBox80 = New UserControl.MyCombobox()
        Me.ComboBox40 = New UserControl.MyCombobox()
        Me.ComboBox79 = New UserControl.MyCombobox()
        Me.ComboBox36 = New UserControl.MyCombobox()
        Me.ComboBox78 = New UserControl.MyCombobox()
        Me.ComboBox32 = New UserControl.MyCombobox()
        Me.ComboBox77 = New UserControl.MyCombobox()
        Me.ComboBox28 = New UserControl.MyCombobox()
        Me.ComboBox76 = New UserControl.MyCombobox()
        Me.ComboBox39 = New UserControl.MyCombobox()
        Me.ComboBox75 = New UserControl.MyCombobox()
        Me.ComboBox24 = New UserControl.MyCombobox()
        Me.ComboBox74 = New UserControl.MyCombobox()
        Me.ComboBox35 = New UserControl.MyCombobox()
        Me.ComboBox73 = New UserControl.MyCombobox()
        Me.ComboBox20 = New UserControl.MyCombobox()
        Me.ComboBox72 = New UserControl.MyCombobox()
        Me.ComboBox31 = New UserControl.MyCombobox()
        Me.ComboBox71 = New UserControl.MyCombobox()
        Me.ComboBox16 = New UserControl.MyCombobox()
        Me.ComboBox70 = New UserControl.MyCombobox()
        Me.ComboBox27 = New UserControl.MyCombobox()
        Me.ComboBox69 = New UserControl.MyCombobox()
        Me.ComboBox12 = New UserControl.MyCombobox()
        Me.ComboBox68 = New UserControl.MyCombobox()
        Me.ComboBox23 = New UserControl.MyCombobox()
        Me.ComboBox67 = New UserControl.MyCombobox()
        Me.ComboBox8 = New UserControl.MyCombobox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox66 = New UserControl.MyCombobox()
        Me.ComboBox19 = New UserControl.MyCombobox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox65 = New UserControl.MyCombobox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New UserControl.MyCombobox()
        Me.ComboBox64 = New UserControl.MyCombobox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBox15 = New UserControl.MyCombobox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox63 = New UserControl.MyCombobox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox62 = New UserControl.MyCombobox()
        Me.ComboBox11 = New UserControl.MyCombobox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox38 = New UserControl.MyCombobox()
        Me.ComboBox61 = New UserControl.MyCombobox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox34 = New UserControl.MyCombobox()
        Me.ComboBox60 = New UserControl.MyCombobox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox30 = New UserControl.MyCombobox()
        Me.ComboBox59 = New UserControl.MyCombobox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox58 = New UserControl.MyCombobox()
        Me.ComboBox26 = New UserControl.MyCombobox()
        Me.ComboBox57 = New UserControl.MyCombobox()
        Me.ComboBox7 = New UserControl.MyCombobox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox22 = New UserControl.MyCombobox()
        Me.ComboBox56 = New UserControl.MyCombobox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox55 = New UserControl.MyCombobox()
        Me.ComboBox37 = New UserControl.MyCombobox()
        Me.ComboBox54 = New UserControl.MyCombobox()
        Me.ComboBox18 = New UserControl.MyCombobox()
        Me.ComboBox33 = New UserControl.MyCombobox()
        Me.ComboBox53 = New UserControl.MyCombobox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.ComboBox52 = New UserControl.MyCombobox()
        Me.ComboBox29 = New UserControl.MyCombobox()
        Me.ComboBox51 = New UserControl.MyCombobox()
        Me.ComboBox14 = New UserControl.MyCombobox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox25 = New UserControl.MyCombobox()
        Me.ComboBox50 = New UserControl.MyCombobox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox49 = New UserControl.MyCombobox()
        Me.ComboBox21 = New UserControl.MyCombobox()
        Me.NumericUpDown20 = New UserControl.MyNumericUpDown()
        Me.ComboBox10 = New UserControl.MyCombobox()
        Me.ComboBox48 = New UserControl.MyCombobox()
        Me.NumericUpDown10 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown19 = New UserControl.MyNumericUpDown()
        Me.ComboBox17 = New UserControl.MyCombobox()
        Me.ComboBox47 = New UserControl.MyCombobox()
        Me.NumericUpDown9 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown18 = New UserControl.MyNumericUpDown()
        Me.ComboBox4 = New UserControl.MyCombobox()
        Me.ComboBox46 = New UserControl.MyCombobox()
        Me.NumericUpDown8 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown17 = New UserControl.MyNumericUpDown()
        Me.ComboBox13 = New UserControl.MyCombobox()
        Me.ComboBox45 = New UserControl.MyCombobox()
        Me.NumericUpDown7 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown16 = New UserControl.MyNumericUpDown()
        Me.ComboBox6 = New UserControl.MyCombobox()
        Me.ComboBox44 = New UserControl.MyCombobox()
        Me.NumericUpDown6 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown15 = New UserControl.MyNumericUpDown()
        Me.ComboBox9 = New UserControl.MyCombobox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumericUpDown5 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown14 = New UserControl.MyNumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox43 = New UserControl.MyCombobox()
        Me.NumericUpDown4 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown13 = New UserControl.MyNumericUpDown()
        Me.ComboBox5 = New UserControl.MyCombobox()
        Me.ComboBox42 = New UserControl.MyCombobox()
        Me.NumericUpDown3 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown12 = New UserControl.MyNumericUpDown()
        Me.ComboBox2 = New UserControl.MyCombobox()
        Me.ComboBox41 = New UserControl.MyCombobox()
        Me.NumericUpDown2 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown11 = New UserControl.MyNumericUpDown()
        Me.ComboBox3 = New UserControl.MyCombobox()
        Me.NumericUpDown1 = New UserControl.MyNumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NumericUpDown50 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown60 = New UserControl.MyNumericUpDown()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.NumericUpDown39 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown49 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown59 = New UserControl.MyNumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.NumericUpDown37 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown48 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown58 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown22 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown35 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown47 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown57 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown24 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown33 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown46 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown56 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown26 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown31 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown45 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown55 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown28 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown29 = New UserControl.MyNumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.NumericUpDown30 = New UserControl.MyNumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NumericUpDown44 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown54 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown32 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown27 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown43 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown53 = New UserControl.MyNumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.NumericUpDown25 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown42 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown52 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown34 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown23 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown41 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown51 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown36 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown21 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown38 = New UserControl.MyNumericUpDown()
        Me.NumericUpDown40 = New UserControl.MyNumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(810, 668)
        Me.Panel1.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(5, 3)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(802, 623)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(794, 595)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "  T"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ComboBox80)
        Me.Panel2.Controls.Add(Me.ComboBox40)
        Me.Panel2.Controls.Add(Me.ComboBox79)
        Me.Panel2.Controls.Add(Me.ComboBox36)
        Me.Panel2.Controls.Add(Me.ComboBox78)
        Me.Panel2.Controls.Add(Me.ComboBox32)
        Me.Panel2.Controls.Add(Me.ComboBox77)
        Me.Panel2.Controls.Add(Me.ComboBox28)
        Me.Panel2.Controls.Add(Me.ComboBox76)
        Me.Panel2.Controls.Add(Me.ComboBox39)
        Me.Panel2.Controls.Add(Me.ComboBox75)
        Me.Panel2.Controls.Add(Me.ComboBox24)
        Me.Panel2.Controls.Add(Me.ComboBox74)
        Me.Panel2.Controls.Add(Me.ComboBox35)
        Me.Panel2.Controls.Add(Me.ComboBox73)
        Me.Panel2.Controls.Add(Me.ComboBox20)
        Me.Panel2.Controls.Add(Me.ComboBox72)
        Me.Panel2.Controls.Add(Me.ComboBox31)
        Me.Panel2.Controls.Add(Me.ComboBox71)
        Me.Panel2.Controls.Add(Me.ComboBox16)
        Me.Panel2.Controls.Add(Me.ComboBox70)
        Me.Panel2.Controls.Add(Me.ComboBox27)
        Me.Panel2.Controls.Add(Me.ComboBox69)
        Me.Panel2.Controls.Add(Me.ComboBox12)
        Me.Panel2.Controls.Add(Me.ComboBox68)
        Me.Panel2.Controls.Add(Me.ComboBox23)
        Me.Panel2.Controls.Add(Me.ComboBox67)
        Me.Panel2.Controls.Add(Me.ComboBox8)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.ComboBox66)
        Me.Panel2.Controls.Add(Me.ComboBox19)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.ComboBox65)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.ComboBox64)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.ComboBox15)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.ComboBox63)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.ComboBox62)
        Me.Panel2.Controls.Add(Me.ComboBox11)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.ComboBox38)
        Me.Panel2.Controls.Add(Me.ComboBox61)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.ComboBox34)
        Me.Panel2.Controls.Add(Me.ComboBox60)
        Me.Panel2.Controls.Add(Me.Label61)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.ComboBox30)
        Me.Panel2.Controls.Add(Me.ComboBox59)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.ComboBox58)
        Me.Panel2.Controls.Add(Me.ComboBox26)
        Me.Panel2.Controls.Add(Me.ComboBox57)
        Me.Panel2.Controls.Add(Me.ComboBox7)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.ComboBox22)
        Me.Panel2.Controls.Add(Me.ComboBox56)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.ComboBox55)
        Me.Panel2.Controls.Add(Me.ComboBox37)
        Me.Panel2.Controls.Add(Me.ComboBox54)
        Me.Panel2.Controls.Add(Me.ComboBox18)
        Me.Panel2.Controls.Add(Me.ComboBox33)
        Me.Panel2.Controls.Add(Me.ComboBox53)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.ComboBox52)
        Me.Panel2.Controls.Add(Me.ComboBox29)
        Me.Panel2.Controls.Add(Me.ComboBox51)
        Me.Panel2.Controls.Add(Me.ComboBox14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.ComboBox25)
        Me.Panel2.Controls.Add(Me.ComboBox50)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.ComboBox49)
        Me.Panel2.Controls.Add(Me.ComboBox21)
        Me.Panel2.Controls.Add(Me.NumericUpDown20)
        Me.Panel2.Controls.Add(Me.ComboBox10)
        Me.Panel2.Controls.Add(Me.ComboBox48)
        Me.Panel2.Controls.Add(Me.NumericUpDown10)
        Me.Panel2.Controls.Add(Me.NumericUpDown19)
        Me.Panel2.Controls.Add(Me.ComboBox17)
        Me.Panel2.Controls.Add(Me.ComboBox47)
        Me.Panel2.Controls.Add(Me.NumericUpDown9)
        Me.Panel2.Controls.Add(Me.NumericUpDown18)
        Me.Panel2.Controls.Add(Me.ComboBox4)
        Me.Panel2.Controls.Add(Me.ComboBox46)
        Me.Panel2.Controls.Add(Me.NumericUpDown8)
        Me.Panel2.Controls.Add(Me.NumericUpDown17)
        Me.Panel2.Controls.Add(Me.ComboBox13)
        Me.Panel2.Controls.Add(Me.ComboBox45)
        Me.Panel2.Controls.Add(Me.NumericUpDown7)
        Me.Panel2.Controls.Add(Me.NumericUpDown16)
        Me.Panel2.Controls.Add(Me.ComboBox6)
        Me.Panel2.Controls.Add(Me.ComboBox44)
        Me.Panel2.Controls.Add(Me.NumericUpDown6)
        Me.Panel2.Controls.Add(Me.NumericUpDown15)
        Me.Panel2.Controls.Add(Me.ComboBox9)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.NumericUpDown5)
        Me.Panel2.Controls.Add(Me.NumericUpDown14)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.ComboBox43)
        Me.Panel2.Controls.Add(Me.NumericUpDown4)
        Me.Panel2.Controls.Add(Me.NumericUpDown13)
        Me.Panel2.Controls.Add(Me.ComboBox5)
        Me.Panel2.Controls.Add(Me.ComboBox42)
        Me.Panel2.Controls.Add(Me.NumericUpDown3)
        Me.Panel2.Controls.Add(Me.NumericUpDown12)
        Me.Panel2.Controls.Add(Me.ComboBox2)
        Me.Panel2.Controls.Add(Me.ComboBox41)
        Me.Panel2.Controls.Add(Me.NumericUpDown2)
        Me.Panel2.Controls.Add(Me.NumericUpDown11)
        Me.Panel2.Controls.Add(Me.ComboBox3)
        Me.Panel2.Controls.Add(Me.NumericUpDown1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(788, 589)
        Me.Panel2.TabIndex = 2
        '
        'ComboBox80
        '
        Me.ComboBox80.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox80.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Location = New System.Drawing.Point(139, 554)
        Me.ComboBox80.MaxDropDownItems = 25
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox80.TabIndex = 3
        '
        'ComboBox40
        '
        Me.ComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox40.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Location = New System.Drawing.Point(139, 274)
        Me.ComboBox40.MaxDropDownItems = 25
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox40.TabIndex = 3
        '
        'ComboBox79
        '
        Me.ComboBox79.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox79.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Location = New System.Drawing.Point(139, 526)
        Me.ComboBox79.MaxDropDownItems = 25
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox79.TabIndex = 3
        '
        'ComboBox36
        '
        Me.ComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox36.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Location = New System.Drawing.Point(139, 246)
        Me.ComboBox36.MaxDropDownItems = 25
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox36.TabIndex = 3
        '
        'ComboBox78
        '
        Me.ComboBox78.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox78.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Location = New System.Drawing.Point(139, 498)
        Me.ComboBox78.MaxDropDownItems = 25
        Me.ComboBox78.Name = "ComboBox78"
        Me.ComboBox78.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox78.TabIndex = 3
        '
        'ComboBox32
        '
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox32.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Location = New System.Drawing.Point(139, 218)
        Me.ComboBox32.MaxDropDownItems = 25
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox32.TabIndex = 3
        '
        'ComboBox77
        '
        Me.ComboBox77.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox77.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Location = New System.Drawing.Point(139, 470)
        Me.ComboBox77.MaxDropDownItems = 25
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox77.TabIndex = 3
        '
        'ComboBox28
        '
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Location = New System.Drawing.Point(139, 190)
        Me.ComboBox28.MaxDropDownItems = 25
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox28.TabIndex = 3
        '
        'ComboBox76
        '
        Me.ComboBox76.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Location = New System.Drawing.Point(663, 554)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox76.TabIndex = 4
        '
        'ComboBox39
        '
        Me.ComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox39.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Location = New System.Drawing.Point(663, 274)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox39.TabIndex = 4
        '
        'ComboBox75
        '
        Me.ComboBox75.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox75.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Location = New System.Drawing.Point(139, 442)
        Me.ComboBox75.MaxDropDownItems = 25
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox75.TabIndex = 3
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Location = New System.Drawing.Point(139, 162)
        Me.ComboBox24.MaxDropDownItems = 25
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox24.TabIndex = 3
        '
        'ComboBox74
        '
        Me.ComboBox74.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox74.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Location = New System.Drawing.Point(663, 526)
        Me.ComboBox74.Name = "ComboBox74"
        Me.ComboBox74.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox74.TabIndex = 4
        '
        'ComboBox35
        '
        Me.ComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox35.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Location = New System.Drawing.Point(663, 246)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox35.TabIndex = 4
        '
        'ComboBox73
        '
        Me.ComboBox73.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox73.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Location = New System.Drawing.Point(139, 414)
        Me.ComboBox73.MaxDropDownItems = 25
        Me.ComboBox73.Name = "ComboBox73"
        Me.ComboBox73.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox73.TabIndex = 3
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(139, 134)
        Me.ComboBox20.MaxDropDownItems = 25
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox20.TabIndex = 3
        '
        'ComboBox72
        '
        Me.ComboBox72.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Location = New System.Drawing.Point(663, 498)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox72.TabIndex = 4
        '
        'ComboBox31
        '
        Me.ComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Location = New System.Drawing.Point(663, 218)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox31.TabIndex = 4
        '
        'ComboBox71
        '
        Me.ComboBox71.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox71.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Location = New System.Drawing.Point(139, 386)
        Me.ComboBox71.MaxDropDownItems = 25
        Me.ComboBox71.Name = "ComboBox71"
        Me.ComboBox71.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox71.TabIndex = 3
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(139, 106)
        Me.ComboBox16.MaxDropDownItems = 25
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox16.TabIndex = 3
        '
        'ComboBox70
        '
        Me.ComboBox70.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox70.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Location = New System.Drawing.Point(663, 470)
        Me.ComboBox70.Name = "ComboBox70"
        Me.ComboBox70.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox70.TabIndex = 4
        '
        'ComboBox27
        '
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Location = New System.Drawing.Point(663, 190)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox27.TabIndex = 4
        '
        'ComboBox69
        '
        Me.ComboBox69.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox69.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Location = New System.Drawing.Point(139, 358)
        Me.ComboBox69.MaxDropDownItems = 25
        Me.ComboBox69.Name = "ComboBox69"
        Me.ComboBox69.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox69.TabIndex = 3
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(139, 78)
        Me.ComboBox12.MaxDropDownItems = 25
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox12.TabIndex = 3
        '
        'ComboBox68
        '
        Me.ComboBox68.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox68.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Location = New System.Drawing.Point(663, 442)
        Me.ComboBox68.Name = "ComboBox68"
        Me.ComboBox68.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox68.TabIndex = 4
        '
        'ComboBox23
        '
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Location = New System.Drawing.Point(663, 162)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox23.TabIndex = 4
        '
        'ComboBox67
        '
        Me.ComboBox67.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox67.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Location = New System.Drawing.Point(139, 330)
        Me.ComboBox67.MaxDropDownItems = 25
        Me.ComboBox67.Name = "ComboBox67"
        Me.ComboBox67.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox67.TabIndex = 3
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(139, 50)
        Me.ComboBox8.MaxDropDownItems = 25
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox8.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(11, 558)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(28, 14)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "T20"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 278)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 14)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "T10"
        '
        'ComboBox66
        '
        Me.ComboBox66.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox66.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Location = New System.Drawing.Point(663, 414)
        Me.ComboBox66.Name = "ComboBox66"
        Me.ComboBox66.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox66.TabIndex = 4
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(663, 134)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox19.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(11, 530)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(28, 14)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "T19"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 250)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 14)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "T9"
        '
        'ComboBox65
        '
        Me.ComboBox65.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox65.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Location = New System.Drawing.Point(139, 302)
        Me.ComboBox65.MaxDropDownItems = 25
        Me.ComboBox65.Name = "ComboBox65"
        Me.ComboBox65.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox65.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(11, 502)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 14)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "T18"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(139, 22)
        Me.ComboBox1.MaxDropDownItems = 25
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox1.TabIndex = 3
        '
        'ComboBox64
        '
        Me.ComboBox64.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox64.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Location = New System.Drawing.Point(663, 386)
        Me.ComboBox64.Name = "ComboBox64"
        Me.ComboBox64.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox64.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 222)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 14)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "T8"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 474)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 14)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "T17"
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(663, 106)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox15.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 194)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 14)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "T7"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 446)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 14)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "T16"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(508, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Data2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox63
        '
        Me.ComboBox63.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox63.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Location = New System.Drawing.Point(663, 358)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox63.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 14)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "T6"
        '
        'ComboBox62
        '
        Me.ComboBox62.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox62.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Location = New System.Drawing.Point(336, 554)
        Me.ComboBox62.Name = "ComboBox62"
        Me.ComboBox62.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox62.TabIndex = 4
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(663, 78)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox11.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(11, 418)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 14)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "T15"
        '
        'ComboBox38
        '
        Me.ComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox38.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Location = New System.Drawing.Point(336, 274)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox38.TabIndex = 4
        '
        'ComboBox61
        '
        Me.ComboBox61.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox61.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Location = New System.Drawing.Point(336, 526)
        Me.ComboBox61.Name = "ComboBox61"
        Me.ComboBox61.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox61.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 14)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "T5"
        '
        'ComboBox34
        '
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox34.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Location = New System.Drawing.Point(336, 246)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox34.TabIndex = 4
        '
        'ComboBox60
        '
        Me.ComboBox60.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox60.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Location = New System.Drawing.Point(336, 498)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox60.TabIndex = 4
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(49, 4)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(83, 14)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "ID(Hex)"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 390)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 14)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "T14"
        '
        'ComboBox30
        '
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Location = New System.Drawing.Point(336, 218)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox30.TabIndex = 4
        '
        'ComboBox59
        '
        Me.ComboBox59.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Location = New System.Drawing.Point(336, 470)
        Me.ComboBox59.Name = "ComboBox59"
        Me.ComboBox59.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox59.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 14)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "T4"
        '
        'ComboBox58
        '
        Me.ComboBox58.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Location = New System.Drawing.Point(663, 330)
        Me.ComboBox58.Name = "ComboBox58"
        Me.ComboBox58.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox58.TabIndex = 4
        '
        'ComboBox26
        '
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Location = New System.Drawing.Point(336, 190)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox26.TabIndex = 4
        '
        'ComboBox57
        '
        Me.ComboBox57.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Location = New System.Drawing.Point(336, 442)
        Me.ComboBox57.Name = "ComboBox57"
        Me.ComboBox57.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox57.TabIndex = 4
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(663, 50)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox7.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 362)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 14)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "T13"
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Location = New System.Drawing.Point(336, 162)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox22.TabIndex = 4
        '
        'ComboBox56
        '
        Me.ComboBox56.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Location = New System.Drawing.Point(464, 554)
        Me.ComboBox56.MaxDropDownItems = 25
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox56.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 14)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "T3"
        '
        'ComboBox55
        '
        Me.ComboBox55.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox55.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Location = New System.Drawing.Point(336, 414)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox55.TabIndex = 4
        '
        'ComboBox37
        '
        Me.ComboBox37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox37.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Location = New System.Drawing.Point(464, 274)
        Me.ComboBox37.MaxDropDownItems = 25
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox37.TabIndex = 3
        '
        'ComboBox54
        '
        Me.ComboBox54.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox54.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Location = New System.Drawing.Point(464, 526)
        Me.ComboBox54.MaxDropDownItems = 25
        Me.ComboBox54.Name = "ComboBox54"
        Me.ComboBox54.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox54.TabIndex = 3
        '
        'ComboBox18
        '
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(336, 134)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox18.TabIndex = 4
        '
        'ComboBox33
        '
        Me.ComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Location = New System.Drawing.Point(464, 246)
        Me.ComboBox33.MaxDropDownItems = 25
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox33.TabIndex = 3
        '
        'ComboBox53
        '
        Me.ComboBox53.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox53.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Location = New System.Drawing.Point(464, 498)
        Me.ComboBox53.MaxDropDownItems = 25
        Me.ComboBox53.Name = "ComboBox53"
        Me.ComboBox53.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox53.TabIndex = 3
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(195, 4)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(104, 14)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "Data1"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox52
        '
        Me.ComboBox52.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox52.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Location = New System.Drawing.Point(336, 386)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox52.TabIndex = 4
        '
        'ComboBox29
        '
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Location = New System.Drawing.Point(464, 218)
        Me.ComboBox29.MaxDropDownItems = 25
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox29.TabIndex = 3
        '
        'ComboBox51
        '
        Me.ComboBox51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox51.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Location = New System.Drawing.Point(464, 470)
        Me.ComboBox51.MaxDropDownItems = 25
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox51.TabIndex = 3
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(336, 106)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox14.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(11, 334)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 14)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "T12"
        '
        'ComboBox25
        '
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Location = New System.Drawing.Point(464, 190)
        Me.ComboBox25.MaxDropDownItems = 25
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox25.TabIndex = 3
        '
        'ComboBox50
        '
        Me.ComboBox50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox50.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Location = New System.Drawing.Point(464, 442)
        Me.ComboBox50.MaxDropDownItems = 25
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox50.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 14)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "T2"
        '
        'ComboBox49
        '
        Me.ComboBox49.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox49.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Location = New System.Drawing.Point(336, 358)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox49.TabIndex = 4
        '
        'ComboBox21
        '
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Location = New System.Drawing.Point(464, 162)
        Me.ComboBox21.MaxDropDownItems = 25
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox21.TabIndex = 3
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Hexadecimal = True
        Me.NumericUpDown20.Location = New System.Drawing.Point(47, 554)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown20.TabIndex = 1
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(336, 78)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox10.TabIndex = 4
        '
        'ComboBox48
        '
        Me.ComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox48.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Location = New System.Drawing.Point(464, 414)
        Me.ComboBox48.MaxDropDownItems = 25
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox48.TabIndex = 3
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Hexadecimal = True
        Me.NumericUpDown10.Location = New System.Drawing.Point(47, 274)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown10.TabIndex = 1
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Hexadecimal = True
        Me.NumericUpDown19.Location = New System.Drawing.Point(47, 526)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown19.TabIndex = 1
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(464, 134)
        Me.ComboBox17.MaxDropDownItems = 25
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox17.TabIndex = 3
        '
        'ComboBox47
        '
        Me.ComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox47.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Location = New System.Drawing.Point(663, 302)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox47.TabIndex = 4
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Hexadecimal = True
        Me.NumericUpDown9.Location = New System.Drawing.Point(47, 246)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown9.TabIndex = 1
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Hexadecimal = True
        Me.NumericUpDown18.Location = New System.Drawing.Point(47, 498)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown18.TabIndex = 1
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(663, 22)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox4.TabIndex = 4
        '
        'ComboBox46
        '
        Me.ComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox46.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Location = New System.Drawing.Point(464, 386)
        Me.ComboBox46.MaxDropDownItems = 25
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox46.TabIndex = 3
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Hexadecimal = True
        Me.NumericUpDown8.Location = New System.Drawing.Point(47, 218)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown8.TabIndex = 1
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Hexadecimal = True
        Me.NumericUpDown17.Location = New System.Drawing.Point(47, 470)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown17.TabIndex = 1
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(464, 106)
        Me.ComboBox13.MaxDropDownItems = 25
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox13.TabIndex = 3
        '
        'ComboBox45
        '
        Me.ComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Location = New System.Drawing.Point(336, 330)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox45.TabIndex = 4
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Hexadecimal = True
        Me.NumericUpDown7.Location = New System.Drawing.Point(47, 190)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown7.TabIndex = 1
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Hexadecimal = True
        Me.NumericUpDown16.Location = New System.Drawing.Point(47, 442)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown16.TabIndex = 1
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(336, 50)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox6.TabIndex = 4
        '
        'ComboBox44
        '
        Me.ComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox44.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Location = New System.Drawing.Point(464, 358)
        Me.ComboBox44.MaxDropDownItems = 25
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox44.TabIndex = 3
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Hexadecimal = True
        Me.NumericUpDown6.Location = New System.Drawing.Point(47, 162)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown6.TabIndex = 1
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Hexadecimal = True
        Me.NumericUpDown15.Location = New System.Drawing.Point(47, 414)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown15.TabIndex = 1
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(464, 78)
        Me.ComboBox9.MaxDropDownItems = 25
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox9.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 306)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 14)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "T11"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Hexadecimal = True
        Me.NumericUpDown5.Location = New System.Drawing.Point(47, 134)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown5.TabIndex = 1
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Hexadecimal = True
        Me.NumericUpDown14.Location = New System.Drawing.Point(47, 386)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown14.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "T1"
        '
        'ComboBox43
        '
        Me.ComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Location = New System.Drawing.Point(464, 330)
        Me.ComboBox43.MaxDropDownItems = 25
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox43.TabIndex = 3
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Hexadecimal = True
        Me.NumericUpDown4.Location = New System.Drawing.Point(47, 106)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown4.TabIndex = 1
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Hexadecimal = True
        Me.NumericUpDown13.Location = New System.Drawing.Point(47, 358)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown13.TabIndex = 1
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(464, 50)
        Me.ComboBox5.MaxDropDownItems = 25
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox5.TabIndex = 3
        '
        'ComboBox42
        '
        Me.ComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Location = New System.Drawing.Point(336, 302)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox42.TabIndex = 4
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Hexadecimal = True
        Me.NumericUpDown3.Location = New System.Drawing.Point(47, 78)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown3.TabIndex = 1
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Hexadecimal = True
        Me.NumericUpDown12.Location = New System.Drawing.Point(47, 330)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown12.TabIndex = 1
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(336, 22)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(109, 22)
        Me.ComboBox2.TabIndex = 4
        '
        'ComboBox41
        '
        Me.ComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Location = New System.Drawing.Point(464, 302)
        Me.ComboBox41.MaxDropDownItems = 25
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox41.TabIndex = 3
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Hexadecimal = True
        Me.NumericUpDown2.Location = New System.Drawing.Point(47, 50)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown2.TabIndex = 1
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Hexadecimal = True
        Me.NumericUpDown11.Location = New System.Drawing.Point(47, 302)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown11.TabIndex = 1
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(464, 22)
        Me.ComboBox3.MaxDropDownItems = 25
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(193, 22)
        Me.ComboBox3.TabIndex = 3
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Hexadecimal = True
        Me.NumericUpDown1.Location = New System.Drawing.Point(47, 22)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(86, 23)
        Me.NumericUpDown1.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(794, 595)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  R"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label54)
        Me.Panel3.Controls.Add(Me.Label67)
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Label53)
        Me.Panel3.Controls.Add(Me.Label66)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.Label52)
        Me.Panel3.Controls.Add(Me.Label65)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.Label51)
        Me.Panel3.Controls.Add(Me.Label64)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Controls.Add(Me.Label50)
        Me.Panel3.Controls.Add(Me.Label63)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.Label49)
        Me.Panel3.Controls.Add(Me.Label60)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.Label48)
        Me.Panel3.Controls.Add(Me.Label47)
        Me.Panel3.Controls.Add(Me.Label59)
        Me.Panel3.Controls.Add(Me.Label58)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.Label46)
        Me.Panel3.Controls.Add(Me.Label57)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.Label45)
        Me.Panel3.Controls.Add(Me.Label56)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.NumericUpDown50)
        Me.Panel3.Controls.Add(Me.NumericUpDown60)
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.NumericUpDown39)
        Me.Panel3.Controls.Add(Me.NumericUpDown49)
        Me.Panel3.Controls.Add(Me.NumericUpDown59)
        Me.Panel3.Controls.Add(Me.Label42)
        Me.Panel3.Controls.Add(Me.NumericUpDown37)
        Me.Panel3.Controls.Add(Me.NumericUpDown48)
        Me.Panel3.Controls.Add(Me.NumericUpDown58)
        Me.Panel3.Controls.Add(Me.NumericUpDown22)
        Me.Panel3.Controls.Add(Me.NumericUpDown35)
        Me.Panel3.Controls.Add(Me.NumericUpDown47)
        Me.Panel3.Controls.Add(Me.NumericUpDown57)
        Me.Panel3.Controls.Add(Me.NumericUpDown24)
        Me.Panel3.Controls.Add(Me.NumericUpDown33)
        Me.Panel3.Controls.Add(Me.NumericUpDown46)
        Me.Panel3.Controls.Add(Me.NumericUpDown56)
        Me.Panel3.Controls.Add(Me.NumericUpDown26)
        Me.Panel3.Controls.Add(Me.NumericUpDown31)
        Me.Panel3.Controls.Add(Me.NumericUpDown45)
        Me.Panel3.Controls.Add(Me.NumericUpDown55)
        Me.Panel3.Controls.Add(Me.NumericUpDown28)
        Me.Panel3.Controls.Add(Me.NumericUpDown29)
        Me.Panel3.Controls.Add(Me.Label43)
        Me.Panel3.Controls.Add(Me.Label55)
        Me.Panel3.Controls.Add(Me.NumericUpDown30)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.NumericUpDown44)
        Me.Panel3.Controls.Add(Me.NumericUpDown54)
        Me.Panel3.Controls.Add(Me.NumericUpDown32)
        Me.Panel3.Controls.Add(Me.NumericUpDown27)
        Me.Panel3.Controls.Add(Me.NumericUpDown43)
        Me.Panel3.Controls.Add(Me.NumericUpDown53)
        Me.Panel3.Controls.Add(Me.Label44)
        Me.Panel3.Controls.Add(Me.NumericUpDown25)
        Me.Panel3.Controls.Add(Me.NumericUpDown42)
        Me.Panel3.Controls.Add(Me.NumericUpDown52)
        Me.Panel3.Controls.Add(Me.NumericUpDown34)
        Me.Panel3.Controls.Add(Me.NumericUpDown23)
        Me.Panel3.Controls.Add(Me.NumericUpDown41)
        Me.Panel3.Controls.Add(Me.NumericUpDown51)
        Me.Panel3.Controls.Add(Me.NumericUpDown36)
        Me.Panel3.Controls.Add(Me.NumericUpDown21)
        Me.Panel3.Controls.Add(Me.NumericUpDown38)
        Me.Panel3.Controls.Add(Me.NumericUpDown40)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(788, 589)
        Me.Panel3.TabIndex = 3
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(605, 512)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(28, 14)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "R40"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(412, 512)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 14)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "R30"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(215, 512)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(28, 14)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "R20"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 512)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 14)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "R10"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(605, 460)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(28, 14)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "R39"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(412, 460)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(28, 14)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "R29"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(215, 460)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(28, 14)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "R19"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 460)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(21, 14)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "R9"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(605, 408)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(28, 14)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "R38"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(412, 408)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(28, 14)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "R28"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(215, 408)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(28, 14)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "R18"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 408)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(21, 14)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "R8"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(605, 356)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 14)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "R37"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(412, 356)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(28, 14)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "R27"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(215, 356)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 14)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "R17"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(10, 356)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(21, 14)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "R7"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(605, 304)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(28, 14)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "R36"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(412, 304)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(28, 14)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "R26"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(215, 304)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 14)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "R16"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 304)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(21, 14)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "R6"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(605, 252)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(28, 14)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "R35"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(412, 252)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(28, 14)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "R25"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(215, 252)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 14)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "R15"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(10, 252)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(21, 14)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "R5"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(654, 13)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(83, 14)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "ID(Hex)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(605, 200)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(28, 14)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "R34"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(461, 13)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(83, 14)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "ID(Hex)"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(412, 200)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(28, 14)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "R24"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(264, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(83, 14)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "ID(Hex)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(215, 200)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 14)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "R14"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(605, 148)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(28, 14)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "R33"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(412, 148)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(28, 14)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "R23"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(59, 13)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(83, 14)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "ID(Hex)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(215, 148)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(28, 14)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "R13"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(605, 96)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(28, 14)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "R32"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(412, 96)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(28, 14)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "R22"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(10, 200)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(21, 14)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "R4"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(215, 96)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 14)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "R12"
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Hexadecimal = True
        Me.NumericUpDown50.Location = New System.Drawing.Point(641, 508)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown50.TabIndex = 1
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.Hexadecimal = True
        Me.NumericUpDown60.Location = New System.Drawing.Point(448, 508)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown60.TabIndex = 1
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(10, 148)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(21, 14)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "R3"
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Hexadecimal = True
        Me.NumericUpDown39.Location = New System.Drawing.Point(251, 508)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown39.TabIndex = 1
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.Hexadecimal = True
        Me.NumericUpDown49.Location = New System.Drawing.Point(641, 456)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown49.TabIndex = 1
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.Hexadecimal = True
        Me.NumericUpDown59.Location = New System.Drawing.Point(448, 456)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown59.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(10, 96)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(21, 14)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "R2"
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Hexadecimal = True
        Me.NumericUpDown37.Location = New System.Drawing.Point(251, 456)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown37.TabIndex = 1
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Hexadecimal = True
        Me.NumericUpDown48.Location = New System.Drawing.Point(641, 404)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown48.TabIndex = 1
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.Hexadecimal = True
        Me.NumericUpDown58.Location = New System.Drawing.Point(448, 404)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown58.TabIndex = 1
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Hexadecimal = True
        Me.NumericUpDown22.Location = New System.Drawing.Point(46, 508)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown22.TabIndex = 1
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Hexadecimal = True
        Me.NumericUpDown35.Location = New System.Drawing.Point(251, 404)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown35.TabIndex = 1
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.Hexadecimal = True
        Me.NumericUpDown47.Location = New System.Drawing.Point(641, 352)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown47.TabIndex = 1
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.Hexadecimal = True
        Me.NumericUpDown57.Location = New System.Drawing.Point(448, 352)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown57.TabIndex = 1
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Hexadecimal = True
        Me.NumericUpDown24.Location = New System.Drawing.Point(46, 456)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown24.TabIndex = 1
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Hexadecimal = True
        Me.NumericUpDown33.Location = New System.Drawing.Point(251, 352)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown33.TabIndex = 1
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.Hexadecimal = True
        Me.NumericUpDown46.Location = New System.Drawing.Point(641, 300)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown46.TabIndex = 1
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.Hexadecimal = True
        Me.NumericUpDown56.Location = New System.Drawing.Point(448, 300)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown56.TabIndex = 1
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Hexadecimal = True
        Me.NumericUpDown26.Location = New System.Drawing.Point(46, 404)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown26.TabIndex = 1
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Hexadecimal = True
        Me.NumericUpDown31.Location = New System.Drawing.Point(251, 300)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown31.TabIndex = 1
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Hexadecimal = True
        Me.NumericUpDown45.Location = New System.Drawing.Point(641, 248)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown45.TabIndex = 1
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.Hexadecimal = True
        Me.NumericUpDown55.Location = New System.Drawing.Point(448, 248)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown55.TabIndex = 1
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Hexadecimal = True
        Me.NumericUpDown28.Location = New System.Drawing.Point(46, 352)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown28.TabIndex = 1
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Hexadecimal = True
        Me.NumericUpDown29.Location = New System.Drawing.Point(251, 248)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown29.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(605, 44)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(28, 14)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "R31"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(412, 44)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(28, 14)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "R21"
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Hexadecimal = True
        Me.NumericUpDown30.Location = New System.Drawing.Point(46, 300)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown30.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(215, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 14)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "R11"
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Hexadecimal = True
        Me.NumericUpDown44.Location = New System.Drawing.Point(641, 196)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown44.TabIndex = 1
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.Hexadecimal = True
        Me.NumericUpDown54.Location = New System.Drawing.Point(448, 196)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown54.TabIndex = 1
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Hexadecimal = True
        Me.NumericUpDown32.Location = New System.Drawing.Point(46, 248)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown32.TabIndex = 1
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Hexadecimal = True
        Me.NumericUpDown27.Location = New System.Drawing.Point(251, 196)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown27.TabIndex = 1
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.Hexadecimal = True
        Me.NumericUpDown43.Location = New System.Drawing.Point(641, 144)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown43.TabIndex = 1
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.Hexadecimal = True
        Me.NumericUpDown53.Location = New System.Drawing.Point(448, 144)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown53.TabIndex = 1
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(10, 44)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(21, 14)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "R1"
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Hexadecimal = True
        Me.NumericUpDown25.Location = New System.Drawing.Point(251, 144)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown25.TabIndex = 1
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.Hexadecimal = True
        Me.NumericUpDown42.Location = New System.Drawing.Point(641, 92)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown42.TabIndex = 1
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.Hexadecimal = True
        Me.NumericUpDown52.Location = New System.Drawing.Point(448, 92)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown52.TabIndex = 1
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Hexadecimal = True
        Me.NumericUpDown34.Location = New System.Drawing.Point(46, 196)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown34.TabIndex = 1
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Hexadecimal = True
        Me.NumericUpDown23.Location = New System.Drawing.Point(251, 92)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown23.TabIndex = 1
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.Hexadecimal = True
        Me.NumericUpDown41.Location = New System.Drawing.Point(641, 40)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown41.TabIndex = 1
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.Hexadecimal = True
        Me.NumericUpDown51.Location = New System.Drawing.Point(448, 40)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown51.TabIndex = 1
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Hexadecimal = True
        Me.NumericUpDown36.Location = New System.Drawing.Point(46, 144)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown36.TabIndex = 1
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Hexadecimal = True
        Me.NumericUpDown21.Location = New System.Drawing.Point(251, 40)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown21.TabIndex = 1
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Hexadecimal = True
        Me.NumericUpDown38.Location = New System.Drawing.Point(46, 92)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown38.TabIndex = 1
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Hexadecimal = True
        Me.NumericUpDown40.Location = New System.Drawing.Point(46, 40)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(106, 23)
        Me.NumericUpDown40.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(310, 632)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "确定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(411, 632)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 30)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "退出"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Frm_PLC_CommRT
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(810, 668)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(826, 707)
        Me.Name = "Frm_PLC_CommRT"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PLC_CommRT"
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
