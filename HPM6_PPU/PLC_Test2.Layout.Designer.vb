Partial Class PLC_Test2

    ''' <summary>
    ''' The debug view: 40 flag lamps, 20 counters, 20 timers (value and count-down) and 40
    ''' variables with their numbers, laid out in the order of the arrays Load builds. Controls
    ''' no code reaches are created hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Lbl_timer_12 = New System.Windows.Forms.Label()
        Me.Lbl_timer_11 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Pic_timer_10 = New System.Windows.Forms.PictureBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Pic_timer_9 = New System.Windows.Forms.PictureBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Pic_timer_8 = New System.Windows.Forms.PictureBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Pic_timer_7 = New System.Windows.Forms.PictureBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Pic_timer_6 = New System.Windows.Forms.PictureBox()
        Me.Lbl_timer_10 = New System.Windows.Forms.Label()
        Me.Lbl_timer_9 = New System.Windows.Forms.Label()
        Me.Lbl_timer_8 = New System.Windows.Forms.Label()
        Me.Lbl_timer_7 = New System.Windows.Forms.Label()
        Me.Lbl_timer_6 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Pic_timer_5 = New System.Windows.Forms.PictureBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Pic_timer_4 = New System.Windows.Forms.PictureBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Pic_timer_3 = New System.Windows.Forms.PictureBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Pic_timer_2 = New System.Windows.Forms.PictureBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Pic_timer_1 = New System.Windows.Forms.PictureBox()
        Me.Lbl_timer_5 = New System.Windows.Forms.Label()
        Me.Lbl_timer_4 = New System.Windows.Forms.Label()
        Me.Lbl_timer_3 = New System.Windows.Forms.Label()
        Me.Lbl_timer_2 = New System.Windows.Forms.Label()
        Me.Lbl_timer_1 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Pic_Counter_20 = New System.Windows.Forms.PictureBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Pic_Counter_19 = New System.Windows.Forms.PictureBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Pic_Counter_18 = New System.Windows.Forms.PictureBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Pic_Counter_17 = New System.Windows.Forms.PictureBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Pic_Counter_16 = New System.Windows.Forms.PictureBox()
        Me.Lbl_Counter_20 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_19 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_18 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_17 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_16 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Pic_Counter_15 = New System.Windows.Forms.PictureBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Pic_Counter_14 = New System.Windows.Forms.PictureBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Pic_Counter_13 = New System.Windows.Forms.PictureBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Pic_Counter_12 = New System.Windows.Forms.PictureBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Pic_Counter_11 = New System.Windows.Forms.PictureBox()
        Me.Lbl_Counter_15 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_14 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_13 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_12 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_11 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Pic_Counter_10 = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Pic_Counter_9 = New System.Windows.Forms.PictureBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Pic_Counter_8 = New System.Windows.Forms.PictureBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Pic_Counter_7 = New System.Windows.Forms.PictureBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Pic_Counter_6 = New System.Windows.Forms.PictureBox()
        Me.Lbl_Counter_10 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_9 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_8 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_7 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_6 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Pic_Counter_5 = New System.Windows.Forms.PictureBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Pic_Counter_4 = New System.Windows.Forms.PictureBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Pic_Counter_3 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Pic_Counter_2 = New System.Windows.Forms.PictureBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Pic_Counter_1 = New System.Windows.Forms.PictureBox()
        Me.Lbl_Counter_5 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_4 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_3 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_2 = New System.Windows.Forms.Label()
        Me.Lbl_Counter_1 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Lbl_Var_5 = New System.Windows.Forms.Label()
        Me.Lbl_Var_4 = New System.Windows.Forms.Label()
        Me.Lbl_Var_3 = New System.Windows.Forms.Label()
        Me.Lbl_Var_2 = New System.Windows.Forms.Label()
        Me.Lbl_Var_1 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Pic_timer_20C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_19C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_18C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_17C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_16C = New System.Windows.Forms.PictureBox()
        Me.Lbl_timer_20C = New System.Windows.Forms.Label()
        Me.Lbl_timer_19C = New System.Windows.Forms.Label()
        Me.Lbl_timer_18C = New System.Windows.Forms.Label()
        Me.Lbl_timer_17C = New System.Windows.Forms.Label()
        Me.Lbl_timer_16C = New System.Windows.Forms.Label()
        Me.Pic_timer_15C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_14C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_13C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_12C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_11C = New System.Windows.Forms.PictureBox()
        Me.Lbl_timer_15C = New System.Windows.Forms.Label()
        Me.Lbl_timer_14C = New System.Windows.Forms.Label()
        Me.Lbl_timer_13C = New System.Windows.Forms.Label()
        Me.Lbl_timer_12C = New System.Windows.Forms.Label()
        Me.Lbl_timer_11C = New System.Windows.Forms.Label()
        Me.Pic_timer_10C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_9C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_8C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_7C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_6C = New System.Windows.Forms.PictureBox()
        Me.Lbl_timer_10C = New System.Windows.Forms.Label()
        Me.Lbl_timer_9C = New System.Windows.Forms.Label()
        Me.Lbl_timer_8C = New System.Windows.Forms.Label()
        Me.Lbl_timer_7C = New System.Windows.Forms.Label()
        Me.Lbl_timer_6C = New System.Windows.Forms.Label()
        Me.Pic_timer_5C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_4C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_3C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_2C = New System.Windows.Forms.PictureBox()
        Me.Pic_timer_1C = New System.Windows.Forms.PictureBox()
        Me.Lbl_timer_5C = New System.Windows.Forms.Label()
        Me.Lbl_timer_4C = New System.Windows.Forms.Label()
        Me.Lbl_timer_3C = New System.Windows.Forms.Label()
        Me.Lbl_timer_2C = New System.Windows.Forms.Label()
        Me.Lbl_timer_1C = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Pic_timer_20 = New System.Windows.Forms.PictureBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Pic_timer_19 = New System.Windows.Forms.PictureBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Pic_timer_18 = New System.Windows.Forms.PictureBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Pic_timer_17 = New System.Windows.Forms.PictureBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Pic_timer_16 = New System.Windows.Forms.PictureBox()
        Me.Lbl_timer_20 = New System.Windows.Forms.Label()
        Me.Lbl_timer_19 = New System.Windows.Forms.Label()
        Me.Lbl_timer_18 = New System.Windows.Forms.Label()
        Me.Lbl_timer_17 = New System.Windows.Forms.Label()
        Me.Lbl_timer_16 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Pic_timer_15 = New System.Windows.Forms.PictureBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Pic_timer_14 = New System.Windows.Forms.PictureBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Pic_timer_13 = New System.Windows.Forms.PictureBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Pic_timer_12 = New System.Windows.Forms.PictureBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Pic_timer_11 = New System.Windows.Forms.PictureBox()
        Me.Lbl_timer_15 = New System.Windows.Forms.Label()
        Me.Lbl_timer_14 = New System.Windows.Forms.Label()
        Me.Lbl_timer_13 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Lbl_Var_40 = New System.Windows.Forms.Label()
        Me.Lbl_Var_39 = New System.Windows.Forms.Label()
        Me.Lbl_Var_38 = New System.Windows.Forms.Label()
        Me.Lbl_Var_37 = New System.Windows.Forms.Label()
        Me.Lbl_Var_36 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Lbl_Var_35 = New System.Windows.Forms.Label()
        Me.Lbl_Var_34 = New System.Windows.Forms.Label()
        Me.Lbl_Var_33 = New System.Windows.Forms.Label()
        Me.Lbl_Var_32 = New System.Windows.Forms.Label()
        Me.Lbl_Var_31 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Lbl_Var_30 = New System.Windows.Forms.Label()
        Me.Lbl_Var_29 = New System.Windows.Forms.Label()
        Me.Lbl_Var_28 = New System.Windows.Forms.Label()
        Me.Lbl_Var_27 = New System.Windows.Forms.Label()
        Me.Lbl_Var_26 = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Lbl_Var_25 = New System.Windows.Forms.Label()
        Me.Lbl_Var_24 = New System.Windows.Forms.Label()
        Me.Lbl_Var_23 = New System.Windows.Forms.Label()
        Me.Lbl_Var_22 = New System.Windows.Forms.Label()
        Me.Lbl_Var_21 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Lbl_Var_20 = New System.Windows.Forms.Label()
        Me.Lbl_Var_19 = New System.Windows.Forms.Label()
        Me.Lbl_Var_18 = New System.Windows.Forms.Label()
        Me.Lbl_Var_17 = New System.Windows.Forms.Label()
        Me.Lbl_Var_16 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Lbl_Var_15 = New System.Windows.Forms.Label()
        Me.Lbl_Var_14 = New System.Windows.Forms.Label()
        Me.Lbl_Var_13 = New System.Windows.Forms.Label()
        Me.Lbl_Var_12 = New System.Windows.Forms.Label()
        Me.Lbl_Var_11 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Lbl_Var_10 = New System.Windows.Forms.Label()
        Me.Lbl_Var_9 = New System.Windows.Forms.Label()
        Me.Lbl_Var_8 = New System.Windows.Forms.Label()
        Me.Lbl_Var_7 = New System.Windows.Forms.Label()
        Me.Lbl_Var_6 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        Me.Timer1.Interval = 500
        Me.Lbl_timer_12.SetBounds(208, 342, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_12)
        Me.Lbl_timer_11.SetBounds(48, 342, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_11)
        Me.Panel22.Visible = False
        Me.Label124.SetBounds(648, 318, 36, 18)
        Me.Label124.Text = "T10"
        Me.Controls.Add(Me.Label124)
        Me.Pic_timer_10.SetBounds(688, 318, 20, 20)
        Me.Pic_timer_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_10)
        Me.Label125.SetBounds(488, 318, 36, 18)
        Me.Label125.Text = "T9"
        Me.Controls.Add(Me.Label125)
        Me.Pic_timer_9.SetBounds(528, 318, 20, 20)
        Me.Pic_timer_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_9)
        Me.Label126.SetBounds(328, 318, 36, 18)
        Me.Label126.Text = "T8"
        Me.Controls.Add(Me.Label126)
        Me.Pic_timer_8.SetBounds(368, 318, 20, 20)
        Me.Pic_timer_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_8)
        Me.Label127.SetBounds(168, 318, 36, 18)
        Me.Label127.Text = "T7"
        Me.Controls.Add(Me.Label127)
        Me.Pic_timer_7.SetBounds(208, 318, 20, 20)
        Me.Pic_timer_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_7)
        Me.Label128.SetBounds(8, 318, 36, 18)
        Me.Label128.Text = "T6"
        Me.Controls.Add(Me.Label128)
        Me.Pic_timer_6.SetBounds(48, 318, 20, 20)
        Me.Pic_timer_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_6)
        Me.Lbl_timer_10.SetBounds(688, 318, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_10)
        Me.Lbl_timer_9.SetBounds(528, 318, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_9)
        Me.Lbl_timer_8.SetBounds(368, 318, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_8)
        Me.Lbl_timer_7.SetBounds(208, 318, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_7)
        Me.Lbl_timer_6.SetBounds(48, 318, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_6)
        Me.Panel23.Visible = False
        Me.Label134.SetBounds(648, 294, 36, 18)
        Me.Label134.Text = "T5"
        Me.Controls.Add(Me.Label134)
        Me.Pic_timer_5.SetBounds(688, 294, 20, 20)
        Me.Pic_timer_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_5)
        Me.Label135.SetBounds(488, 294, 36, 18)
        Me.Label135.Text = "T4"
        Me.Controls.Add(Me.Label135)
        Me.Pic_timer_4.SetBounds(528, 294, 20, 20)
        Me.Pic_timer_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_4)
        Me.Label136.SetBounds(328, 294, 36, 18)
        Me.Label136.Text = "T3"
        Me.Controls.Add(Me.Label136)
        Me.Pic_timer_3.SetBounds(368, 294, 20, 20)
        Me.Pic_timer_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_3)
        Me.Label137.SetBounds(168, 294, 36, 18)
        Me.Label137.Text = "T2"
        Me.Controls.Add(Me.Label137)
        Me.Pic_timer_2.SetBounds(208, 294, 20, 20)
        Me.Pic_timer_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_2)
        Me.Label138.SetBounds(8, 294, 36, 18)
        Me.Label138.Text = "T1"
        Me.Controls.Add(Me.Label138)
        Me.Pic_timer_1.SetBounds(48, 294, 20, 20)
        Me.Pic_timer_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_1)
        Me.Lbl_timer_5.SetBounds(688, 294, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_5)
        Me.Lbl_timer_4.SetBounds(528, 294, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_4)
        Me.Lbl_timer_3.SetBounds(368, 294, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_3)
        Me.Lbl_timer_2.SetBounds(208, 294, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_2)
        Me.Lbl_timer_1.SetBounds(48, 294, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_1)
        Me.Panel13.Visible = False
        Me.Label43.SetBounds(8, 272, 120, 18)
        Me.Controls.Add(Me.Label43)
        Me.Panel8.Visible = False
        Me.Panel14.Visible = False
        Me.Panel12.Visible = False
        Me.Label72.SetBounds(648, 238, 36, 18)
        Me.Label72.Text = "C20"
        Me.Controls.Add(Me.Label72)
        Me.Pic_Counter_20.SetBounds(688, 238, 20, 20)
        Me.Pic_Counter_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_20)
        Me.Label73.SetBounds(488, 238, 36, 18)
        Me.Label73.Text = "C19"
        Me.Controls.Add(Me.Label73)
        Me.Pic_Counter_19.SetBounds(528, 238, 20, 20)
        Me.Pic_Counter_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_19)
        Me.Label74.SetBounds(328, 238, 36, 18)
        Me.Label74.Text = "C18"
        Me.Controls.Add(Me.Label74)
        Me.Pic_Counter_18.SetBounds(368, 238, 20, 20)
        Me.Pic_Counter_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_18)
        Me.Label75.SetBounds(168, 238, 36, 18)
        Me.Label75.Text = "C17"
        Me.Controls.Add(Me.Label75)
        Me.Pic_Counter_17.SetBounds(208, 238, 20, 20)
        Me.Pic_Counter_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_17)
        Me.Label77.SetBounds(8, 238, 36, 18)
        Me.Label77.Text = "C16"
        Me.Controls.Add(Me.Label77)
        Me.Pic_Counter_16.SetBounds(48, 238, 20, 20)
        Me.Pic_Counter_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_16)
        Me.Lbl_Counter_20.SetBounds(688, 238, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_20)
        Me.Lbl_Counter_19.SetBounds(528, 238, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_19)
        Me.Lbl_Counter_18.SetBounds(368, 238, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_18)
        Me.Lbl_Counter_17.SetBounds(208, 238, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_17)
        Me.Lbl_Counter_16.SetBounds(48, 238, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_16)
        Me.Panel11.Visible = False
        Me.Label57.SetBounds(648, 214, 36, 18)
        Me.Label57.Text = "C15"
        Me.Controls.Add(Me.Label57)
        Me.Pic_Counter_15.SetBounds(688, 214, 20, 20)
        Me.Pic_Counter_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_15)
        Me.Label63.SetBounds(488, 214, 36, 18)
        Me.Label63.Text = "C14"
        Me.Controls.Add(Me.Label63)
        Me.Pic_Counter_14.SetBounds(528, 214, 20, 20)
        Me.Pic_Counter_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_14)
        Me.Label64.SetBounds(328, 214, 36, 18)
        Me.Label64.Text = "C13"
        Me.Controls.Add(Me.Label64)
        Me.Pic_Counter_13.SetBounds(368, 214, 20, 20)
        Me.Pic_Counter_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_13)
        Me.Label65.SetBounds(168, 214, 36, 18)
        Me.Label65.Text = "C12"
        Me.Controls.Add(Me.Label65)
        Me.Pic_Counter_12.SetBounds(208, 214, 20, 20)
        Me.Pic_Counter_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_12)
        Me.Label67.SetBounds(8, 214, 36, 18)
        Me.Label67.Text = "C11"
        Me.Controls.Add(Me.Label67)
        Me.Pic_Counter_11.SetBounds(48, 214, 20, 20)
        Me.Pic_Counter_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_11)
        Me.Lbl_Counter_15.SetBounds(688, 214, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_15)
        Me.Lbl_Counter_14.SetBounds(528, 214, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_14)
        Me.Lbl_Counter_13.SetBounds(368, 214, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_13)
        Me.Lbl_Counter_12.SetBounds(208, 214, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_12)
        Me.Lbl_Counter_11.SetBounds(48, 214, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_11)
        Me.Panel9.Visible = False
        Me.Label47.SetBounds(648, 190, 36, 18)
        Me.Label47.Text = "C10"
        Me.Controls.Add(Me.Label47)
        Me.Pic_Counter_10.SetBounds(688, 190, 20, 20)
        Me.Pic_Counter_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_10)
        Me.Label48.SetBounds(488, 190, 36, 18)
        Me.Label48.Text = "C9"
        Me.Controls.Add(Me.Label48)
        Me.Pic_Counter_9.SetBounds(528, 190, 20, 20)
        Me.Pic_Counter_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_9)
        Me.Label49.SetBounds(328, 190, 36, 18)
        Me.Label49.Text = "C8"
        Me.Controls.Add(Me.Label49)
        Me.Pic_Counter_8.SetBounds(368, 190, 20, 20)
        Me.Pic_Counter_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_8)
        Me.Label50.SetBounds(168, 190, 36, 18)
        Me.Label50.Text = "C7"
        Me.Controls.Add(Me.Label50)
        Me.Pic_Counter_7.SetBounds(208, 190, 20, 20)
        Me.Pic_Counter_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_7)
        Me.Label52.SetBounds(8, 190, 36, 18)
        Me.Label52.Text = "C6"
        Me.Controls.Add(Me.Label52)
        Me.Pic_Counter_6.SetBounds(48, 190, 20, 20)
        Me.Pic_Counter_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_6)
        Me.Lbl_Counter_10.SetBounds(688, 190, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_10)
        Me.Lbl_Counter_9.SetBounds(528, 190, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_9)
        Me.Lbl_Counter_8.SetBounds(368, 190, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_8)
        Me.Lbl_Counter_7.SetBounds(208, 190, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_7)
        Me.Lbl_Counter_6.SetBounds(48, 190, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_6)
        Me.Panel10.Visible = False
        Me.Label58.SetBounds(648, 166, 36, 18)
        Me.Label58.Text = "C5"
        Me.Controls.Add(Me.Label58)
        Me.Pic_Counter_5.SetBounds(688, 166, 20, 20)
        Me.Pic_Counter_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_5)
        Me.Label59.SetBounds(488, 166, 36, 18)
        Me.Label59.Text = "C4"
        Me.Controls.Add(Me.Label59)
        Me.Pic_Counter_4.SetBounds(528, 166, 20, 20)
        Me.Pic_Counter_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_4)
        Me.Label60.SetBounds(328, 166, 36, 18)
        Me.Label60.Text = "C3"
        Me.Controls.Add(Me.Label60)
        Me.Pic_Counter_3.SetBounds(368, 166, 20, 20)
        Me.Pic_Counter_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_3)
        Me.Label61.SetBounds(168, 166, 36, 18)
        Me.Label61.Text = "C2"
        Me.Controls.Add(Me.Label61)
        Me.Pic_Counter_2.SetBounds(208, 166, 20, 20)
        Me.Pic_Counter_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_2)
        Me.Label62.SetBounds(8, 166, 36, 18)
        Me.Label62.Text = "C1"
        Me.Controls.Add(Me.Label62)
        Me.Pic_Counter_1.SetBounds(48, 166, 20, 20)
        Me.Pic_Counter_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_Counter_1)
        Me.Lbl_Counter_5.SetBounds(688, 166, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_5)
        Me.Lbl_Counter_4.SetBounds(528, 166, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_4)
        Me.Lbl_Counter_3.SetBounds(368, 166, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_3)
        Me.Lbl_Counter_2.SetBounds(208, 166, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_2)
        Me.Lbl_Counter_1.SetBounds(48, 166, 70, 18)
        Me.Controls.Add(Me.Lbl_Counter_1)
        Me.Panel7.Visible = False
        Me.Label42.SetBounds(8, 144, 120, 18)
        Me.Controls.Add(Me.Label42)
        Me.Panel2.Visible = False
        Me.Panel6.Visible = False
        Me.PictureBox31.SetBounds(766, 108, 20, 20)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox31)
        Me.Label32.SetBounds(728, 111, 36, 18)
        Me.Label32.Text = "40"
        Me.Controls.Add(Me.Label32)
        Me.Label33.SetBounds(648, 111, 36, 18)
        Me.Label33.Text = "39"
        Me.Controls.Add(Me.Label33)
        Me.PictureBox32.SetBounds(686, 108, 20, 20)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox32)
        Me.Label34.SetBounds(568, 111, 36, 18)
        Me.Label34.Text = "38"
        Me.Controls.Add(Me.Label34)
        Me.PictureBox33.SetBounds(606, 108, 20, 20)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox33)
        Me.Label35.SetBounds(488, 111, 36, 18)
        Me.Label35.Text = "37"
        Me.Controls.Add(Me.Label35)
        Me.PictureBox34.SetBounds(526, 108, 20, 20)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox34)
        Me.Label36.SetBounds(408, 111, 36, 18)
        Me.Label36.Text = "36"
        Me.Controls.Add(Me.Label36)
        Me.PictureBox35.SetBounds(446, 108, 20, 20)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox35)
        Me.Label37.SetBounds(328, 111, 36, 18)
        Me.Label37.Text = "35"
        Me.Controls.Add(Me.Label37)
        Me.PictureBox36.SetBounds(366, 108, 20, 20)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox36)
        Me.Label38.SetBounds(248, 111, 36, 18)
        Me.Label38.Text = "34"
        Me.Controls.Add(Me.Label38)
        Me.PictureBox37.SetBounds(286, 108, 20, 20)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox37)
        Me.Label39.SetBounds(168, 111, 36, 18)
        Me.Label39.Text = "33"
        Me.Controls.Add(Me.Label39)
        Me.PictureBox38.SetBounds(206, 108, 20, 20)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox38)
        Me.Label40.SetBounds(88, 111, 36, 18)
        Me.Label40.Text = "32"
        Me.Controls.Add(Me.Label40)
        Me.PictureBox39.SetBounds(126, 108, 20, 20)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox39)
        Me.Label41.SetBounds(8, 111, 36, 18)
        Me.Label41.Text = "31"
        Me.Controls.Add(Me.Label41)
        Me.PictureBox40.SetBounds(46, 108, 20, 20)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox40)
        Me.Panel5.Visible = False
        Me.PictureBox21.SetBounds(766, 82, 20, 20)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox21)
        Me.Label22.SetBounds(728, 85, 36, 18)
        Me.Label22.Text = "30"
        Me.Controls.Add(Me.Label22)
        Me.Label23.SetBounds(648, 85, 36, 18)
        Me.Label23.Text = "29"
        Me.Controls.Add(Me.Label23)
        Me.PictureBox22.SetBounds(686, 82, 20, 20)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox22)
        Me.Label24.SetBounds(568, 85, 36, 18)
        Me.Label24.Text = "28"
        Me.Controls.Add(Me.Label24)
        Me.PictureBox23.SetBounds(606, 82, 20, 20)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox23)
        Me.Label25.SetBounds(488, 85, 36, 18)
        Me.Label25.Text = "27"
        Me.Controls.Add(Me.Label25)
        Me.PictureBox24.SetBounds(526, 82, 20, 20)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox24)
        Me.Label26.SetBounds(408, 85, 36, 18)
        Me.Label26.Text = "26"
        Me.Controls.Add(Me.Label26)
        Me.PictureBox25.SetBounds(446, 82, 20, 20)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox25)
        Me.Label27.SetBounds(328, 85, 36, 18)
        Me.Label27.Text = "25"
        Me.Controls.Add(Me.Label27)
        Me.PictureBox26.SetBounds(366, 82, 20, 20)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox26)
        Me.Label28.SetBounds(248, 85, 36, 18)
        Me.Label28.Text = "24"
        Me.Controls.Add(Me.Label28)
        Me.PictureBox27.SetBounds(286, 82, 20, 20)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox27)
        Me.Label29.SetBounds(168, 85, 36, 18)
        Me.Label29.Text = "23"
        Me.Controls.Add(Me.Label29)
        Me.PictureBox28.SetBounds(206, 82, 20, 20)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox28)
        Me.Label30.SetBounds(88, 85, 36, 18)
        Me.Label30.Text = "22"
        Me.Controls.Add(Me.Label30)
        Me.PictureBox29.SetBounds(126, 82, 20, 20)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox29)
        Me.Label31.SetBounds(8, 85, 36, 18)
        Me.Label31.Text = "21"
        Me.Controls.Add(Me.Label31)
        Me.PictureBox30.SetBounds(46, 82, 20, 20)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox30)
        Me.Panel4.Visible = False
        Me.PictureBox11.SetBounds(766, 56, 20, 20)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox11)
        Me.Label12.SetBounds(728, 59, 36, 18)
        Me.Label12.Text = "20"
        Me.Controls.Add(Me.Label12)
        Me.Label13.SetBounds(648, 59, 36, 18)
        Me.Label13.Text = "19"
        Me.Controls.Add(Me.Label13)
        Me.PictureBox12.SetBounds(686, 56, 20, 20)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox12)
        Me.Label14.SetBounds(568, 59, 36, 18)
        Me.Label14.Text = "18"
        Me.Controls.Add(Me.Label14)
        Me.PictureBox13.SetBounds(606, 56, 20, 20)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox13)
        Me.Label15.SetBounds(488, 59, 36, 18)
        Me.Label15.Text = "17"
        Me.Controls.Add(Me.Label15)
        Me.PictureBox14.SetBounds(526, 56, 20, 20)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox14)
        Me.Label16.SetBounds(408, 59, 36, 18)
        Me.Label16.Text = "16"
        Me.Controls.Add(Me.Label16)
        Me.PictureBox15.SetBounds(446, 56, 20, 20)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox15)
        Me.Label17.SetBounds(328, 59, 36, 18)
        Me.Label17.Text = "15"
        Me.Controls.Add(Me.Label17)
        Me.PictureBox16.SetBounds(366, 56, 20, 20)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox16)
        Me.Label18.SetBounds(248, 59, 36, 18)
        Me.Label18.Text = "14"
        Me.Controls.Add(Me.Label18)
        Me.PictureBox17.SetBounds(286, 56, 20, 20)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox17)
        Me.Label19.SetBounds(168, 59, 36, 18)
        Me.Label19.Text = "13"
        Me.Controls.Add(Me.Label19)
        Me.PictureBox18.SetBounds(206, 56, 20, 20)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox18)
        Me.Label178.SetBounds(168, 422, 36, 18)
        Me.Label178.Text = "X2"
        Me.Controls.Add(Me.Label178)
        Me.Label179.SetBounds(8, 422, 36, 18)
        Me.Label179.Text = "X1"
        Me.Controls.Add(Me.Label179)
        Me.Lbl_Var_5.SetBounds(688, 422, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_5)
        Me.Lbl_Var_4.SetBounds(528, 422, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_4)
        Me.Lbl_Var_3.SetBounds(368, 422, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_3)
        Me.Lbl_Var_2.SetBounds(208, 422, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_2)
        Me.Lbl_Var_1.SetBounds(48, 422, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_1)
        Me.Panel26.Visible = False
        Me.Label144.SetBounds(8, 400, 120, 18)
        Me.Controls.Add(Me.Label144)
        Me.Pic_timer_20C.SetBounds(746, 366, 20, 20)
        Me.Pic_timer_20C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_20C)
        Me.Pic_timer_19C.SetBounds(586, 366, 20, 20)
        Me.Pic_timer_19C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_19C)
        Me.Pic_timer_18C.SetBounds(426, 366, 20, 20)
        Me.Pic_timer_18C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_18C)
        Me.Pic_timer_17C.SetBounds(266, 366, 20, 20)
        Me.Pic_timer_17C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_17C)
        Me.Pic_timer_16C.SetBounds(106, 366, 20, 20)
        Me.Pic_timer_16C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_16C)
        Me.Lbl_timer_20C.SetBounds(746, 366, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_20C)
        Me.Lbl_timer_19C.SetBounds(586, 366, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_19C)
        Me.Lbl_timer_18C.SetBounds(426, 366, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_18C)
        Me.Lbl_timer_17C.SetBounds(266, 366, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_17C)
        Me.Lbl_timer_16C.SetBounds(106, 366, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_16C)
        Me.Pic_timer_15C.SetBounds(746, 342, 20, 20)
        Me.Pic_timer_15C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_15C)
        Me.Pic_timer_14C.SetBounds(586, 342, 20, 20)
        Me.Pic_timer_14C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_14C)
        Me.Pic_timer_13C.SetBounds(426, 342, 20, 20)
        Me.Pic_timer_13C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_13C)
        Me.Pic_timer_12C.SetBounds(266, 342, 20, 20)
        Me.Pic_timer_12C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_12C)
        Me.Pic_timer_11C.SetBounds(106, 342, 20, 20)
        Me.Pic_timer_11C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_11C)
        Me.Lbl_timer_15C.SetBounds(746, 342, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_15C)
        Me.Lbl_timer_14C.SetBounds(586, 342, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_14C)
        Me.Lbl_timer_13C.SetBounds(426, 342, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_13C)
        Me.Lbl_timer_12C.SetBounds(266, 342, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_12C)
        Me.Lbl_timer_11C.SetBounds(106, 342, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_11C)
        Me.Pic_timer_10C.SetBounds(746, 318, 20, 20)
        Me.Pic_timer_10C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_10C)
        Me.Pic_timer_9C.SetBounds(586, 318, 20, 20)
        Me.Pic_timer_9C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_9C)
        Me.Pic_timer_8C.SetBounds(426, 318, 20, 20)
        Me.Pic_timer_8C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_8C)
        Me.Pic_timer_7C.SetBounds(266, 318, 20, 20)
        Me.Pic_timer_7C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_7C)
        Me.Pic_timer_6C.SetBounds(106, 318, 20, 20)
        Me.Pic_timer_6C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_6C)
        Me.Lbl_timer_10C.SetBounds(746, 318, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_10C)
        Me.Lbl_timer_9C.SetBounds(586, 318, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_9C)
        Me.Lbl_timer_8C.SetBounds(426, 318, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_8C)
        Me.Lbl_timer_7C.SetBounds(266, 318, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_7C)
        Me.Lbl_timer_6C.SetBounds(106, 318, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_6C)
        Me.Pic_timer_5C.SetBounds(746, 294, 20, 20)
        Me.Pic_timer_5C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_5C)
        Me.Pic_timer_4C.SetBounds(586, 294, 20, 20)
        Me.Pic_timer_4C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_4C)
        Me.Pic_timer_3C.SetBounds(426, 294, 20, 20)
        Me.Pic_timer_3C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_3C)
        Me.Pic_timer_2C.SetBounds(266, 294, 20, 20)
        Me.Pic_timer_2C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_2C)
        Me.Pic_timer_1C.SetBounds(106, 294, 20, 20)
        Me.Pic_timer_1C.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_1C)
        Me.Lbl_timer_5C.SetBounds(746, 294, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_5C)
        Me.Lbl_timer_4C.SetBounds(586, 294, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_4C)
        Me.Lbl_timer_3C.SetBounds(426, 294, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_3C)
        Me.Lbl_timer_2C.SetBounds(266, 294, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_2C)
        Me.Lbl_timer_1C.SetBounds(106, 294, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_1C)
        Me.Panel19.Visible = False
        Me.Panel20.Visible = False
        Me.Label104.SetBounds(648, 366, 36, 18)
        Me.Label104.Text = "T20"
        Me.Controls.Add(Me.Label104)
        Me.Pic_timer_20.SetBounds(688, 366, 20, 20)
        Me.Pic_timer_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_20)
        Me.Label105.SetBounds(488, 366, 36, 18)
        Me.Label105.Text = "T19"
        Me.Controls.Add(Me.Label105)
        Me.Pic_timer_19.SetBounds(528, 366, 20, 20)
        Me.Pic_timer_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_19)
        Me.Label106.SetBounds(328, 366, 36, 18)
        Me.Label106.Text = "T18"
        Me.Controls.Add(Me.Label106)
        Me.Pic_timer_18.SetBounds(368, 366, 20, 20)
        Me.Pic_timer_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_18)
        Me.Label107.SetBounds(168, 366, 36, 18)
        Me.Label107.Text = "T17"
        Me.Controls.Add(Me.Label107)
        Me.Pic_timer_17.SetBounds(208, 366, 20, 20)
        Me.Pic_timer_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_17)
        Me.Label108.SetBounds(8, 366, 36, 18)
        Me.Label108.Text = "T16"
        Me.Controls.Add(Me.Label108)
        Me.Pic_timer_16.SetBounds(48, 366, 20, 20)
        Me.Pic_timer_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_16)
        Me.Lbl_timer_20.SetBounds(688, 366, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_20)
        Me.Lbl_timer_19.SetBounds(528, 366, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_19)
        Me.Lbl_timer_18.SetBounds(368, 366, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_18)
        Me.Lbl_timer_17.SetBounds(208, 366, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_17)
        Me.Lbl_timer_16.SetBounds(48, 366, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_16)
        Me.Panel21.Visible = False
        Me.Label114.SetBounds(648, 342, 36, 18)
        Me.Label114.Text = "T15"
        Me.Controls.Add(Me.Label114)
        Me.Pic_timer_15.SetBounds(688, 342, 20, 20)
        Me.Pic_timer_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_15)
        Me.Label115.SetBounds(488, 342, 36, 18)
        Me.Label115.Text = "T14"
        Me.Controls.Add(Me.Label115)
        Me.Pic_timer_14.SetBounds(528, 342, 20, 20)
        Me.Pic_timer_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_14)
        Me.Label116.SetBounds(328, 342, 36, 18)
        Me.Label116.Text = "T13"
        Me.Controls.Add(Me.Label116)
        Me.Pic_timer_13.SetBounds(368, 342, 20, 20)
        Me.Pic_timer_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_13)
        Me.Label117.SetBounds(168, 342, 36, 18)
        Me.Label117.Text = "T12"
        Me.Controls.Add(Me.Label117)
        Me.Pic_timer_12.SetBounds(208, 342, 20, 20)
        Me.Pic_timer_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_12)
        Me.Label118.SetBounds(8, 342, 36, 18)
        Me.Label118.Text = "T11"
        Me.Controls.Add(Me.Label118)
        Me.Pic_timer_11.SetBounds(48, 342, 20, 20)
        Me.Pic_timer_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.Pic_timer_11)
        Me.Lbl_timer_15.SetBounds(688, 342, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_15)
        Me.Lbl_timer_14.SetBounds(528, 342, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_14)
        Me.Lbl_timer_13.SetBounds(368, 342, 55, 18)
        Me.Controls.Add(Me.Lbl_timer_13)
        Me.Panel1.Visible = False
        Me.Panel27.Visible = False
        Me.Panel30.Visible = False
        Me.Label185.SetBounds(648, 590, 36, 18)
        Me.Label185.Text = "X40"
        Me.Controls.Add(Me.Label185)
        Me.Label186.SetBounds(488, 590, 36, 18)
        Me.Label186.Text = "X39"
        Me.Controls.Add(Me.Label186)
        Me.Label187.SetBounds(328, 590, 36, 18)
        Me.Label187.Text = "X38"
        Me.Controls.Add(Me.Label187)
        Me.Label188.SetBounds(168, 590, 36, 18)
        Me.Label188.Text = "X37"
        Me.Controls.Add(Me.Label188)
        Me.Label189.SetBounds(8, 590, 36, 18)
        Me.Label189.Text = "X36"
        Me.Controls.Add(Me.Label189)
        Me.Lbl_Var_40.SetBounds(688, 590, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_40)
        Me.Lbl_Var_39.SetBounds(528, 590, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_39)
        Me.Lbl_Var_38.SetBounds(368, 590, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_38)
        Me.Lbl_Var_37.SetBounds(208, 590, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_37)
        Me.Lbl_Var_36.SetBounds(48, 590, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_36)
        Me.Panel31.Visible = False
        Me.Label195.SetBounds(648, 566, 36, 18)
        Me.Label195.Text = "X35"
        Me.Controls.Add(Me.Label195)
        Me.Label196.SetBounds(488, 566, 36, 18)
        Me.Label196.Text = "X34"
        Me.Controls.Add(Me.Label196)
        Me.Label197.SetBounds(328, 566, 36, 18)
        Me.Label197.Text = "X33"
        Me.Controls.Add(Me.Label197)
        Me.Label198.SetBounds(168, 566, 36, 18)
        Me.Label198.Text = "X32"
        Me.Controls.Add(Me.Label198)
        Me.Label199.SetBounds(8, 566, 36, 18)
        Me.Label199.Text = "X31"
        Me.Controls.Add(Me.Label199)
        Me.Lbl_Var_35.SetBounds(688, 566, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_35)
        Me.Lbl_Var_34.SetBounds(528, 566, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_34)
        Me.Lbl_Var_33.SetBounds(368, 566, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_33)
        Me.Lbl_Var_32.SetBounds(208, 566, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_32)
        Me.Lbl_Var_31.SetBounds(48, 566, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_31)
        Me.Panel32.Visible = False
        Me.Label205.SetBounds(648, 542, 36, 18)
        Me.Label205.Text = "X30"
        Me.Controls.Add(Me.Label205)
        Me.Label206.SetBounds(488, 542, 36, 18)
        Me.Label206.Text = "X29"
        Me.Controls.Add(Me.Label206)
        Me.Label207.SetBounds(328, 542, 36, 18)
        Me.Label207.Text = "X28"
        Me.Controls.Add(Me.Label207)
        Me.Label208.SetBounds(168, 542, 36, 18)
        Me.Label208.Text = "X27"
        Me.Controls.Add(Me.Label208)
        Me.Label209.SetBounds(8, 542, 36, 18)
        Me.Label209.Text = "X26"
        Me.Controls.Add(Me.Label209)
        Me.Lbl_Var_30.SetBounds(688, 542, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_30)
        Me.Lbl_Var_29.SetBounds(528, 542, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_29)
        Me.Lbl_Var_28.SetBounds(368, 542, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_28)
        Me.Lbl_Var_27.SetBounds(208, 542, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_27)
        Me.Lbl_Var_26.SetBounds(48, 542, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_26)
        Me.Panel33.Visible = False
        Me.Label215.SetBounds(648, 518, 36, 18)
        Me.Label215.Text = "X25"
        Me.Controls.Add(Me.Label215)
        Me.Label216.SetBounds(488, 518, 36, 18)
        Me.Label216.Text = "X24"
        Me.Controls.Add(Me.Label216)
        Me.Label217.SetBounds(328, 518, 36, 18)
        Me.Label217.Text = "X23"
        Me.Controls.Add(Me.Label217)
        Me.Label218.SetBounds(168, 518, 36, 18)
        Me.Label218.Text = "X22"
        Me.Controls.Add(Me.Label218)
        Me.Label219.SetBounds(8, 518, 36, 18)
        Me.Label219.Text = "X21"
        Me.Controls.Add(Me.Label219)
        Me.Lbl_Var_25.SetBounds(688, 518, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_25)
        Me.Lbl_Var_24.SetBounds(528, 518, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_24)
        Me.Lbl_Var_23.SetBounds(368, 518, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_23)
        Me.Lbl_Var_22.SetBounds(208, 518, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_22)
        Me.Lbl_Var_21.SetBounds(48, 518, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_21)
        Me.Panel28.Visible = False
        Me.Label145.SetBounds(648, 494, 36, 18)
        Me.Label145.Text = "X20"
        Me.Controls.Add(Me.Label145)
        Me.Label146.SetBounds(488, 494, 36, 18)
        Me.Label146.Text = "X19"
        Me.Controls.Add(Me.Label146)
        Me.Label147.SetBounds(328, 494, 36, 18)
        Me.Label147.Text = "X18"
        Me.Controls.Add(Me.Label147)
        Me.Label148.SetBounds(168, 494, 36, 18)
        Me.Label148.Text = "X17"
        Me.Controls.Add(Me.Label148)
        Me.Label149.SetBounds(8, 494, 36, 18)
        Me.Label149.Text = "X16"
        Me.Controls.Add(Me.Label149)
        Me.Lbl_Var_20.SetBounds(688, 494, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_20)
        Me.Lbl_Var_19.SetBounds(528, 494, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_19)
        Me.Lbl_Var_18.SetBounds(368, 494, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_18)
        Me.Lbl_Var_17.SetBounds(208, 494, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_17)
        Me.Lbl_Var_16.SetBounds(48, 494, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_16)
        Me.Panel29.Visible = False
        Me.Label155.SetBounds(648, 470, 36, 18)
        Me.Label155.Text = "X15"
        Me.Controls.Add(Me.Label155)
        Me.Label156.SetBounds(488, 470, 36, 18)
        Me.Label156.Text = "X14"
        Me.Controls.Add(Me.Label156)
        Me.Label157.SetBounds(328, 470, 36, 18)
        Me.Label157.Text = "X13"
        Me.Controls.Add(Me.Label157)
        Me.Label158.SetBounds(168, 470, 36, 18)
        Me.Label158.Text = "X12"
        Me.Controls.Add(Me.Label158)
        Me.Label159.SetBounds(8, 470, 36, 18)
        Me.Label159.Text = "X11"
        Me.Controls.Add(Me.Label159)
        Me.Lbl_Var_15.SetBounds(688, 470, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_15)
        Me.Lbl_Var_14.SetBounds(528, 470, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_14)
        Me.Lbl_Var_13.SetBounds(368, 470, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_13)
        Me.Lbl_Var_12.SetBounds(208, 470, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_12)
        Me.Lbl_Var_11.SetBounds(48, 470, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_11)
        Me.Panel34.Visible = False
        Me.Label165.SetBounds(648, 446, 36, 18)
        Me.Label165.Text = "X10"
        Me.Controls.Add(Me.Label165)
        Me.Label166.SetBounds(488, 446, 36, 18)
        Me.Label166.Text = "X9"
        Me.Controls.Add(Me.Label166)
        Me.Label167.SetBounds(328, 446, 36, 18)
        Me.Label167.Text = "X8"
        Me.Controls.Add(Me.Label167)
        Me.Label168.SetBounds(168, 446, 36, 18)
        Me.Label168.Text = "X7"
        Me.Controls.Add(Me.Label168)
        Me.Label169.SetBounds(8, 446, 36, 18)
        Me.Label169.Text = "X6"
        Me.Controls.Add(Me.Label169)
        Me.Lbl_Var_10.SetBounds(688, 446, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_10)
        Me.Lbl_Var_9.SetBounds(528, 446, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_9)
        Me.Lbl_Var_8.SetBounds(368, 446, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_8)
        Me.Lbl_Var_7.SetBounds(208, 446, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_7)
        Me.Lbl_Var_6.SetBounds(48, 446, 110, 18)
        Me.Controls.Add(Me.Lbl_Var_6)
        Me.Panel35.Visible = False
        Me.Label175.SetBounds(648, 422, 36, 18)
        Me.Label175.Text = "X5"
        Me.Controls.Add(Me.Label175)
        Me.Label176.SetBounds(488, 422, 36, 18)
        Me.Label176.Text = "X4"
        Me.Controls.Add(Me.Label176)
        Me.Label177.SetBounds(328, 422, 36, 18)
        Me.Label177.Text = "X3"
        Me.Controls.Add(Me.Label177)
        Me.Label20.SetBounds(88, 59, 36, 18)
        Me.Label20.Text = "12"
        Me.Controls.Add(Me.Label20)
        Me.PictureBox19.SetBounds(126, 56, 20, 20)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox19)
        Me.Label21.SetBounds(8, 59, 36, 18)
        Me.Label21.Text = "11"
        Me.Controls.Add(Me.Label21)
        Me.PictureBox20.SetBounds(46, 56, 20, 20)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox20)
        Me.Panel3.Visible = False
        Me.PictureBox10.SetBounds(766, 30, 20, 20)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox10)
        Me.Label11.SetBounds(728, 33, 36, 18)
        Me.Label11.Text = "10"
        Me.Controls.Add(Me.Label11)
        Me.Label10.SetBounds(648, 33, 36, 18)
        Me.Label10.Text = "9"
        Me.Controls.Add(Me.Label10)
        Me.PictureBox9.SetBounds(686, 30, 20, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox9)
        Me.Label9.SetBounds(568, 33, 36, 18)
        Me.Label9.Text = "8"
        Me.Controls.Add(Me.Label9)
        Me.PictureBox8.SetBounds(606, 30, 20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox8)
        Me.Label8.SetBounds(488, 33, 36, 18)
        Me.Label8.Text = "7"
        Me.Controls.Add(Me.Label8)
        Me.PictureBox7.SetBounds(526, 30, 20, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox7)
        Me.Label7.SetBounds(408, 33, 36, 18)
        Me.Label7.Text = "6"
        Me.Controls.Add(Me.Label7)
        Me.PictureBox6.SetBounds(446, 30, 20, 20)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox6)
        Me.Label6.SetBounds(328, 33, 36, 18)
        Me.Label6.Text = "5"
        Me.Controls.Add(Me.Label6)
        Me.PictureBox5.SetBounds(366, 30, 20, 20)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox5)
        Me.Label5.SetBounds(248, 33, 36, 18)
        Me.Label5.Text = "4"
        Me.Controls.Add(Me.Label5)
        Me.PictureBox4.SetBounds(286, 30, 20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox4)
        Me.Label4.SetBounds(168, 33, 36, 18)
        Me.Label4.Text = "3"
        Me.Controls.Add(Me.Label4)
        Me.PictureBox3.SetBounds(206, 30, 20, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox3)
        Me.Label3.SetBounds(88, 33, 36, 18)
        Me.Label3.Text = "2"
        Me.Controls.Add(Me.Label3)
        Me.PictureBox2.SetBounds(126, 30, 20, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox2)
        Me.Label2.SetBounds(8, 33, 36, 18)
        Me.Label2.Text = "1"
        Me.Controls.Add(Me.Label2)
        Me.PictureBox1.SetBounds(46, 30, 20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Controls.Add(Me.PictureBox1)
        Me.Panel25.Visible = False
        Me.Label1.SetBounds(8, 8, 120, 18)
        Me.Controls.Add(Me.Label1)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(820, 624)
        Me.Name = "PLC_Test2"
        Me.ResumeLayout(False)
    End Sub
End Class
