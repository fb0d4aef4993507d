<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ComboBox6 = New UserControl.MyCombobox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.PictureBox6_3 = New System.Windows.Forms.PictureBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.PictureBox6_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6_1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ComboBox5 = New UserControl.MyCombobox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.PictureBox5_3 = New System.Windows.Forms.PictureBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.PictureBox5_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5_1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ComboBox4 = New UserControl.MyCombobox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.PictureBox4_3 = New System.Windows.Forms.PictureBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.PictureBox4_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4_1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ComboBox3 = New UserControl.MyCombobox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.PictureBox3_3 = New System.Windows.Forms.PictureBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.PictureBox3_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3_1 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ComboBox2 = New UserControl.MyCombobox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.PictureBox2_3 = New System.Windows.Forms.PictureBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.PictureBox2_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2_1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.PictureBox1_3 = New System.Windows.Forms.PictureBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.PictureBox1_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1_1 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New UserControl.MyCombobox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox6_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox5_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Location = New System.Drawing.Point(27, 130)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1223, 427)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "母排"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.ComboBox6)
        Me.Panel6.Controls.Add(Me.Button32)
        Me.Panel6.Controls.Add(Me.Button25)
        Me.Panel6.Controls.Add(Me.PictureBox6_3)
        Me.Panel6.Controls.Add(Me.Button26)
        Me.Panel6.Controls.Add(Me.PictureBox6_2)
        Me.Panel6.Controls.Add(Me.PictureBox6_1)
        Me.Panel6.Controls.Add(Me.PictureBox63)
        Me.Panel6.Controls.Add(Me.PictureBox62)
        Me.Panel6.Controls.Add(Me.PictureBox61)
        Me.Panel6.Controls.Add(Me.Button13)
        Me.Panel6.Controls.Add(Me.PictureBox6)
        Me.Panel6.Controls.Add(Me.Button14)
        Me.Panel6.Location = New System.Drawing.Point(1005, 20)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(205, 266)
        Me.Panel6.TabIndex = 20
        Me.Panel6.Visible = False
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(6, 79)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox6.TabIndex = 39
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(166, 3)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(18, 52)
        Me.Button32.TabIndex = 17
        Me.Button32.Text = "删除"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(69, 32)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(75, 23)
        Me.Button25.TabIndex = 27
        Me.Button25.Text = "添加岸电"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'PictureBox6_3
        '
        Me.PictureBox6_3.Image = CType(resources.GetObject("PictureBox6_3.Image"), System.Drawing.Image)
        Me.PictureBox6_3.Location = New System.Drawing.Point(166, 67)
        Me.PictureBox6_3.Name = "PictureBox6_3"
        Me.PictureBox6_3.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox6_3.TabIndex = 36
        Me.PictureBox6_3.TabStop = False
        Me.PictureBox6_3.Visible = False
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(69, 3)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 23)
        Me.Button26.TabIndex = 26
        Me.Button26.Text = "添加轴发"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'PictureBox6_2
        '
        Me.PictureBox6_2.Image = CType(resources.GetObject("PictureBox6_2.Image"), System.Drawing.Image)
        Me.PictureBox6_2.Location = New System.Drawing.Point(122, 67)
        Me.PictureBox6_2.Name = "PictureBox6_2"
        Me.PictureBox6_2.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox6_2.TabIndex = 35
        Me.PictureBox6_2.TabStop = False
        Me.PictureBox6_2.Visible = False
        '
        'PictureBox6_1
        '
        Me.PictureBox6_1.Image = CType(resources.GetObject("PictureBox6_1.Image"), System.Drawing.Image)
        Me.PictureBox6_1.Location = New System.Drawing.Point(74, 67)
        Me.PictureBox6_1.Name = "PictureBox6_1"
        Me.PictureBox6_1.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox6_1.TabIndex = 34
        Me.PictureBox6_1.TabStop = False
        Me.PictureBox6_1.Visible = False
        '
        'PictureBox63
        '
        Me.PictureBox63.Image = CType(resources.GetObject("PictureBox63.Image"), System.Drawing.Image)
        Me.PictureBox63.Location = New System.Drawing.Point(166, 138)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox63.TabIndex = 25
        Me.PictureBox63.TabStop = False
        Me.PictureBox63.Visible = False
        '
        'PictureBox62
        '
        Me.PictureBox62.Image = CType(resources.GetObject("PictureBox62.Image"), System.Drawing.Image)
        Me.PictureBox62.Location = New System.Drawing.Point(122, 138)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox62.TabIndex = 25
        Me.PictureBox62.TabStop = False
        Me.PictureBox62.Visible = False
        '
        'PictureBox61
        '
        Me.PictureBox61.Image = CType(resources.GetObject("PictureBox61.Image"), System.Drawing.Image)
        Me.PictureBox61.Location = New System.Drawing.Point(74, 138)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox61.TabIndex = 25
        Me.PictureBox61.TabStop = False
        Me.PictureBox61.Visible = False
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(89, 232)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 30
        Me.Button13.Text = "删除主发"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(0, 104)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(231, 46)
        Me.PictureBox6.TabIndex = 15
        Me.PictureBox6.TabStop = False
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(89, 203)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 29
        Me.Button14.Text = "添加主发"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.ComboBox5)
        Me.Panel5.Controls.Add(Me.Button31)
        Me.Panel5.Controls.Add(Me.Button23)
        Me.Panel5.Controls.Add(Me.PictureBox5_3)
        Me.Panel5.Controls.Add(Me.Button24)
        Me.Panel5.Controls.Add(Me.PictureBox5_2)
        Me.Panel5.Controls.Add(Me.PictureBox5_1)
        Me.Panel5.Controls.Add(Me.PictureBox53)
        Me.Panel5.Controls.Add(Me.PictureBox52)
        Me.Panel5.Controls.Add(Me.PictureBox51)
        Me.Panel5.Controls.Add(Me.Button11)
        Me.Panel5.Controls.Add(Me.PictureBox5)
        Me.Panel5.Controls.Add(Me.Button12)
        Me.Panel5.Location = New System.Drawing.Point(800, 20)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(205, 266)
        Me.Panel5.TabIndex = 18
        Me.Panel5.Visible = False
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(6, 79)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox5.TabIndex = 39
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(159, 3)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(18, 52)
        Me.Button31.TabIndex = 17
        Me.Button31.Text = "删除"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(59, 32)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(75, 23)
        Me.Button23.TabIndex = 27
        Me.Button23.Text = "添加岸电"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'PictureBox5_3
        '
        Me.PictureBox5_3.Image = CType(resources.GetObject("PictureBox5_3.Image"), System.Drawing.Image)
        Me.PictureBox5_3.Location = New System.Drawing.Point(155, 67)
        Me.PictureBox5_3.Name = "PictureBox5_3"
        Me.PictureBox5_3.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox5_3.TabIndex = 33
        Me.PictureBox5_3.TabStop = False
        Me.PictureBox5_3.Visible = False
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(59, 3)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 23)
        Me.Button24.TabIndex = 26
        Me.Button24.Text = "添加轴发"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'PictureBox5_2
        '
        Me.PictureBox5_2.Image = CType(resources.GetObject("PictureBox5_2.Image"), System.Drawing.Image)
        Me.PictureBox5_2.Location = New System.Drawing.Point(112, 67)
        Me.PictureBox5_2.Name = "PictureBox5_2"
        Me.PictureBox5_2.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox5_2.TabIndex = 32
        Me.PictureBox5_2.TabStop = False
        Me.PictureBox5_2.Visible = False
        '
        'PictureBox5_1
        '
        Me.PictureBox5_1.Image = CType(resources.GetObject("PictureBox5_1.Image"), System.Drawing.Image)
        Me.PictureBox5_1.Location = New System.Drawing.Point(66, 67)
        Me.PictureBox5_1.Name = "PictureBox5_1"
        Me.PictureBox5_1.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox5_1.TabIndex = 31
        Me.PictureBox5_1.TabStop = False
        Me.PictureBox5_1.Visible = False
        '
        'PictureBox53
        '
        Me.PictureBox53.Image = CType(resources.GetObject("PictureBox53.Image"), System.Drawing.Image)
        Me.PictureBox53.Location = New System.Drawing.Point(155, 138)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox53.TabIndex = 31
        Me.PictureBox53.TabStop = False
        Me.PictureBox53.Visible = False
        '
        'PictureBox52
        '
        Me.PictureBox52.Image = CType(resources.GetObject("PictureBox52.Image"), System.Drawing.Image)
        Me.PictureBox52.Location = New System.Drawing.Point(112, 138)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox52.TabIndex = 25
        Me.PictureBox52.TabStop = False
        Me.PictureBox52.Visible = False
        '
        'PictureBox51
        '
        Me.PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), System.Drawing.Image)
        Me.PictureBox51.Location = New System.Drawing.Point(66, 138)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox51.TabIndex = 25
        Me.PictureBox51.TabStop = False
        Me.PictureBox51.Visible = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(84, 232)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 30
        Me.Button11.Text = "删除主发"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 105)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(231, 46)
        Me.PictureBox5.TabIndex = 15
        Me.PictureBox5.TabStop = False
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(84, 203)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 29
        Me.Button12.Text = "添加主发"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ComboBox4)
        Me.Panel4.Controls.Add(Me.Button30)
        Me.Panel4.Controls.Add(Me.Button21)
        Me.Panel4.Controls.Add(Me.PictureBox4_3)
        Me.Panel4.Controls.Add(Me.Button22)
        Me.Panel4.Controls.Add(Me.PictureBox4_2)
        Me.Panel4.Controls.Add(Me.PictureBox4_1)
        Me.Panel4.Controls.Add(Me.PictureBox43)
        Me.Panel4.Controls.Add(Me.PictureBox42)
        Me.Panel4.Controls.Add(Me.PictureBox41)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.PictureBox4)
        Me.Panel4.Controls.Add(Me.Button10)
        Me.Panel4.Location = New System.Drawing.Point(595, 20)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(205, 266)
        Me.Panel4.TabIndex = 19
        Me.Panel4.Visible = False
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(3, 80)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox4.TabIndex = 39
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(155, 3)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(18, 52)
        Me.Button30.TabIndex = 17
        Me.Button30.Text = "删除"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(68, 32)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(75, 23)
        Me.Button21.TabIndex = 27
        Me.Button21.Text = "添加岸电"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'PictureBox4_3
        '
        Me.PictureBox4_3.Image = CType(resources.GetObject("PictureBox4_3.Image"), System.Drawing.Image)
        Me.PictureBox4_3.Location = New System.Drawing.Point(151, 67)
        Me.PictureBox4_3.Name = "PictureBox4_3"
        Me.PictureBox4_3.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox4_3.TabIndex = 30
        Me.PictureBox4_3.TabStop = False
        Me.PictureBox4_3.Visible = False
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(68, 3)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(75, 23)
        Me.Button22.TabIndex = 26
        Me.Button22.Text = "添加轴发"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'PictureBox4_2
        '
        Me.PictureBox4_2.Image = CType(resources.GetObject("PictureBox4_2.Image"), System.Drawing.Image)
        Me.PictureBox4_2.Location = New System.Drawing.Point(110, 67)
        Me.PictureBox4_2.Name = "PictureBox4_2"
        Me.PictureBox4_2.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox4_2.TabIndex = 29
        Me.PictureBox4_2.TabStop = False
        Me.PictureBox4_2.Visible = False
        '
        'PictureBox4_1
        '
        Me.PictureBox4_1.Image = CType(resources.GetObject("PictureBox4_1.Image"), System.Drawing.Image)
        Me.PictureBox4_1.Location = New System.Drawing.Point(68, 67)
        Me.PictureBox4_1.Name = "PictureBox4_1"
        Me.PictureBox4_1.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox4_1.TabIndex = 23
        Me.PictureBox4_1.TabStop = False
        Me.PictureBox4_1.Visible = False
        '
        'PictureBox43
        '
        Me.PictureBox43.Image = CType(resources.GetObject("PictureBox43.Image"), System.Drawing.Image)
        Me.PictureBox43.Location = New System.Drawing.Point(151, 138)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox43.TabIndex = 24
        Me.PictureBox43.TabStop = False
        Me.PictureBox43.Visible = False
        '
        'PictureBox42
        '
        Me.PictureBox42.Image = CType(resources.GetObject("PictureBox42.Image"), System.Drawing.Image)
        Me.PictureBox42.Location = New System.Drawing.Point(110, 138)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox42.TabIndex = 24
        Me.PictureBox42.TabStop = False
        Me.PictureBox42.Visible = False
        '
        'PictureBox41
        '
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(68, 138)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox41.TabIndex = 24
        Me.PictureBox41.TabStop = False
        Me.PictureBox41.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(81, 232)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 28
        Me.Button9.Text = "删除主发"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 106)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(231, 46)
        Me.PictureBox4.TabIndex = 15
        Me.PictureBox4.TabStop = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(81, 203)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 27
        Me.Button10.Text = "添加主发"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ComboBox3)
        Me.Panel3.Controls.Add(Me.Button29)
        Me.Panel3.Controls.Add(Me.Button19)
        Me.Panel3.Controls.Add(Me.PictureBox3_3)
        Me.Panel3.Controls.Add(Me.Button20)
        Me.Panel3.Controls.Add(Me.PictureBox3_2)
        Me.Panel3.Controls.Add(Me.PictureBox3_1)
        Me.Panel3.Controls.Add(Me.Button7)
        Me.Panel3.Controls.Add(Me.Button8)
        Me.Panel3.Controls.Add(Me.PictureBox33)
        Me.Panel3.Controls.Add(Me.PictureBox32)
        Me.Panel3.Controls.Add(Me.PictureBox31)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Location = New System.Drawing.Point(390, 20)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(205, 266)
        Me.Panel3.TabIndex = 18
        Me.Panel3.Visible = False
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(6, 79)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox3.TabIndex = 39
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(163, 3)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(18, 52)
        Me.Button29.TabIndex = 17
        Me.Button29.Text = "删除"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(77, 32)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 23)
        Me.Button19.TabIndex = 27
        Me.Button19.Text = "添加岸电"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'PictureBox3_3
        '
        Me.PictureBox3_3.Image = CType(resources.GetObject("PictureBox3_3.Image"), System.Drawing.Image)
        Me.PictureBox3_3.Location = New System.Drawing.Point(159, 67)
        Me.PictureBox3_3.Name = "PictureBox3_3"
        Me.PictureBox3_3.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox3_3.TabIndex = 30
        Me.PictureBox3_3.TabStop = False
        Me.PictureBox3_3.Visible = False
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(77, 3)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(75, 23)
        Me.Button20.TabIndex = 26
        Me.Button20.Text = "添加轴发"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'PictureBox3_2
        '
        Me.PictureBox3_2.Image = CType(resources.GetObject("PictureBox3_2.Image"), System.Drawing.Image)
        Me.PictureBox3_2.Location = New System.Drawing.Point(114, 67)
        Me.PictureBox3_2.Name = "PictureBox3_2"
        Me.PictureBox3_2.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox3_2.TabIndex = 29
        Me.PictureBox3_2.TabStop = False
        Me.PictureBox3_2.Visible = False
        '
        'PictureBox3_1
        '
        Me.PictureBox3_1.Image = CType(resources.GetObject("PictureBox3_1.Image"), System.Drawing.Image)
        Me.PictureBox3_1.Location = New System.Drawing.Point(68, 67)
        Me.PictureBox3_1.Name = "PictureBox3_1"
        Me.PictureBox3_1.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox3_1.TabIndex = 23
        Me.PictureBox3_1.TabStop = False
        Me.PictureBox3_1.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(87, 232)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 28
        Me.Button7.Text = "删除主发"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(87, 203)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 27
        Me.Button8.Text = "添加主发"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(159, 138)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox33.TabIndex = 23
        Me.PictureBox33.TabStop = False
        Me.PictureBox33.Visible = False
        '
        'PictureBox32
        '
        Me.PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        Me.PictureBox32.Location = New System.Drawing.Point(115, 138)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox32.TabIndex = 23
        Me.PictureBox32.TabStop = False
        Me.PictureBox32.Visible = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(68, 138)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox31.TabIndex = 23
        Me.PictureBox31.TabStop = False
        Me.PictureBox31.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 107)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(231, 46)
        Me.PictureBox3.TabIndex = 15
        Me.PictureBox3.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ComboBox2)
        Me.Panel2.Controls.Add(Me.Button28)
        Me.Panel2.Controls.Add(Me.Button17)
        Me.Panel2.Controls.Add(Me.PictureBox2_3)
        Me.Panel2.Controls.Add(Me.Button18)
        Me.Panel2.Controls.Add(Me.PictureBox2_2)
        Me.Panel2.Controls.Add(Me.PictureBox2_1)
        Me.Panel2.Controls.Add(Me.PictureBox23)
        Me.Panel2.Controls.Add(Me.PictureBox22)
        Me.Panel2.Controls.Add(Me.PictureBox21)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Location = New System.Drawing.Point(185, 20)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(205, 266)
        Me.Panel2.TabIndex = 17
        Me.Panel2.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(6, 80)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(44, 22)
        Me.ComboBox2.TabIndex = 38
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(162, 3)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(18, 52)
        Me.Button28.TabIndex = 17
        Me.Button28.Text = "删除"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(75, 32)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 23)
        Me.Button17.TabIndex = 27
        Me.Button17.Text = "添加岸电"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'PictureBox2_3
        '
        Me.PictureBox2_3.Image = CType(resources.GetObject("PictureBox2_3.Image"), System.Drawing.Image)
        Me.PictureBox2_3.Location = New System.Drawing.Point(158, 67)
        Me.PictureBox2_3.Name = "PictureBox2_3"
        Me.PictureBox2_3.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox2_3.TabIndex = 23
        Me.PictureBox2_3.TabStop = False
        Me.PictureBox2_3.Visible = False
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(75, 3)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 23)
        Me.Button18.TabIndex = 26
        Me.Button18.Text = "添加轴发"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'PictureBox2_2
        '
        Me.PictureBox2_2.Image = CType(resources.GetObject("PictureBox2_2.Image"), System.Drawing.Image)
        Me.PictureBox2_2.Location = New System.Drawing.Point(111, 67)
        Me.PictureBox2_2.Name = "PictureBox2_2"
        Me.PictureBox2_2.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox2_2.TabIndex = 23
        Me.PictureBox2_2.TabStop = False
        Me.PictureBox2_2.Visible = False
        '
        'PictureBox2_1
        '
        Me.PictureBox2_1.Image = CType(resources.GetObject("PictureBox2_1.Image"), System.Drawing.Image)
        Me.PictureBox2_1.Location = New System.Drawing.Point(64, 67)
        Me.PictureBox2_1.Name = "PictureBox2_1"
        Me.PictureBox2_1.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox2_1.TabIndex = 23
        Me.PictureBox2_1.TabStop = False
        Me.PictureBox2_1.Visible = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(158, 138)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox23.TabIndex = 23
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Visible = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(111, 138)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox22.TabIndex = 23
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Visible = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(64, 138)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox21.TabIndex = 27
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(80, 232)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 26
        Me.Button5.Text = "删除主发"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 108)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(231, 46)
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(80, 203)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 24
        Me.Button6.Text = "添加主发"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button27)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.PictureBox1_3)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.PictureBox1_2)
        Me.Panel1.Controls.Add(Me.PictureBox1_1)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.PictureBox13)
        Me.Panel1.Controls.Add(Me.PictureBox12)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.PictureBox11)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(25, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(160, 266)
        Me.Panel1.TabIndex = 0
        Me.Panel1.Visible = False
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(116, 3)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(18, 52)
        Me.Button27.TabIndex = 16
        Me.Button27.Text = "删除"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(35, 32)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.TabIndex = 25
        Me.Button15.Text = "添加岸电"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'PictureBox1_3
        '
        Me.PictureBox1_3.Image = CType(resources.GetObject("PictureBox1_3.Image"), System.Drawing.Image)
        Me.PictureBox1_3.Location = New System.Drawing.Point(108, 67)
        Me.PictureBox1_3.Name = "PictureBox1_3"
        Me.PictureBox1_3.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox1_3.TabIndex = 23
        Me.PictureBox1_3.TabStop = False
        Me.PictureBox1_3.Visible = False
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(35, 3)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 24
        Me.Button16.Text = "添加轴发"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'PictureBox1_2
        '
        Me.PictureBox1_2.Image = CType(resources.GetObject("PictureBox1_2.Image"), System.Drawing.Image)
        Me.PictureBox1_2.Location = New System.Drawing.Point(63, 67)
        Me.PictureBox1_2.Name = "PictureBox1_2"
        Me.PictureBox1_2.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox1_2.TabIndex = 23
        Me.PictureBox1_2.TabStop = False
        Me.PictureBox1_2.Visible = False
        '
        'PictureBox1_1
        '
        Me.PictureBox1_1.Image = CType(resources.GetObject("PictureBox1_1.Image"), System.Drawing.Image)
        Me.PictureBox1_1.Location = New System.Drawing.Point(15, 67)
        Me.PictureBox1_1.Name = "PictureBox1_1"
        Me.PictureBox1_1.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox1_1.TabIndex = 23
        Me.PictureBox1_1.TabStop = False
        Me.PictureBox1_1.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(35, 232)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 23
        Me.Button4.Text = "删除主发"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(108, 138)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox13.TabIndex = 23
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(63, 138)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox12.TabIndex = 23
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(35, 203)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "添加主发"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(15, 138)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(22, 56)
        Me.PictureBox11.TabIndex = 22
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 107)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(157, 50)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(532, 101)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "添加母排"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(637, 101)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "删除母排"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(531, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(220, 66)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "属性"
        Me.GroupBox2.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(106, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(91, 22)
        Me.ComboBox1.TabIndex = 37
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1262, 561)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.PictureBox6_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox5_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox4_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As UserControl.MyCombobox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PictureBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents ComboBox6 As UserControl.MyCombobox
    Friend WithEvents ComboBox5 As UserControl.MyCombobox
    Friend WithEvents ComboBox4 As UserControl.MyCombobox
    Friend WithEvents ComboBox3 As UserControl.MyCombobox
    Friend WithEvents ComboBox2 As UserControl.MyCombobox

End Class
