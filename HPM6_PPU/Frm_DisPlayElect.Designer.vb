<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_DisPlayElect
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_DisPlayElect))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Lab6 = New System.Windows.Forms.Label
        Me.Lab5 = New System.Windows.Forms.Label
        Me.Lab4 = New System.Windows.Forms.Label
        Me.Lab3 = New System.Windows.Forms.Label
        Me.Lab2 = New System.Windows.Forms.Label
        Me.Lab1 = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Line6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineR6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineL6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineR5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineL5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineR4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineL4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineR3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineL3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineR2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineL2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineR1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineL1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Lbl_Val55 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Lbl_Val54 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Lbl_Val53 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Lbl_PFT2 = New System.Windows.Forms.Label
        Me.Lbl_F2 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Lbl_Txt12 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Lbl_Val33 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Lbl_Txt11 = New System.Windows.Forms.Label
        Me.Lbl_ST2 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Lbl_PH6 = New System.Windows.Forms.Label
        Me.Lbl_LN6 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Lbl_PH5 = New System.Windows.Forms.Label
        Me.Lbl_LN5 = New System.Windows.Forms.Label
        Me.Lbl_PH4 = New System.Windows.Forms.Label
        Me.Lbl_LN4 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Lbl_Txt10 = New System.Windows.Forms.Label
        Me.Lbl_QT2 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Lbl_LL6 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Lbl_LL5 = New System.Windows.Forms.Label
        Me.Lbl_LL4 = New System.Windows.Forms.Label
        Me.Lbl_PT2 = New System.Windows.Forms.Label
        Me.Lbl_Txt9 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Lbl_PFT = New System.Windows.Forms.Label
        Me.Lbl_PF3 = New System.Windows.Forms.Label
        Me.Lbl_PF2 = New System.Windows.Forms.Label
        Me.Lbl_PF1 = New System.Windows.Forms.Label
        Me.Lbl_Txt8 = New System.Windows.Forms.Label
        Me.Lbl_ST = New System.Windows.Forms.Label
        Me.Lbl_S3 = New System.Windows.Forms.Label
        Me.Lbl_S2 = New System.Windows.Forms.Label
        Me.Lbl_S1 = New System.Windows.Forms.Label
        Me.Lbl_Txt7 = New System.Windows.Forms.Label
        Me.Lbl_QT = New System.Windows.Forms.Label
        Me.Lbl_Q3 = New System.Windows.Forms.Label
        Me.Lbl_Q2 = New System.Windows.Forms.Label
        Me.Lbl_Q1 = New System.Windows.Forms.Label
        Me.Lbl_Txt6 = New System.Windows.Forms.Label
        Me.Lbl_PT = New System.Windows.Forms.Label
        Me.Lbl_P3 = New System.Windows.Forms.Label
        Me.Lbl_P2 = New System.Windows.Forms.Label
        Me.Lbl_P1 = New System.Windows.Forms.Label
        Me.Lbl_Txt5 = New System.Windows.Forms.Label
        Me.Lbl_F1 = New System.Windows.Forms.Label
        Me.Lbl_Txt4 = New System.Windows.Forms.Label
        Me.Lbl_PH3 = New System.Windows.Forms.Label
        Me.Lbl_I3 = New System.Windows.Forms.Label
        Me.Lbl_PH2 = New System.Windows.Forms.Label
        Me.Lbl_I2 = New System.Windows.Forms.Label
        Me.Lbl_PH1 = New System.Windows.Forms.Label
        Me.Lbl_I1 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Lbl_Txt3 = New System.Windows.Forms.Label
        Me.Lbl_LN3 = New System.Windows.Forms.Label
        Me.Lbl_LN2 = New System.Windows.Forms.Label
        Me.Lbl_LN1 = New System.Windows.Forms.Label
        Me.Lbl_Txt2 = New System.Windows.Forms.Label
        Me.Lbl_LL3 = New System.Windows.Forms.Label
        Me.Lbl_LL2 = New System.Windows.Forms.Label
        Me.Lbl_LL1 = New System.Windows.Forms.Label
        Me.Lbl_Txt1 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox10)
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.Label8)
        Me.GroupBox10.Controls.Add(Me.ShapeContainer3)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        'ShapeContainer3
        '
        resources.ApplyResources(Me.ShapeContainer3, "ShapeContainer3")
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape1, Me.LineShape33, Me.LineShape32, Me.LineShape31, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape13, Me.LineShape14, Me.LineShape15, Me.LineShape19, Me.LineShape20, Me.LineShape21})
        Me.ShapeContainer3.TabStop = False
        '
        'OvalShape1
        '
        resources.ApplyResources(Me.OvalShape1, "OvalShape1")
        Me.OvalShape1.Name = "OvalShape1"
        '
        'LineShape33
        '
        resources.ApplyResources(Me.LineShape33, "LineShape33")
        Me.LineShape33.Name = "LineShape33"
        '
        'LineShape32
        '
        resources.ApplyResources(Me.LineShape32, "LineShape32")
        Me.LineShape32.Name = "LineShape32"
        '
        'LineShape31
        '
        resources.ApplyResources(Me.LineShape31, "LineShape31")
        Me.LineShape31.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape31.Name = "LineShape31"
        '
        'LineShape9
        '
        resources.ApplyResources(Me.LineShape9, "LineShape9")
        Me.LineShape9.Name = "LineShape9"
        '
        'LineShape8
        '
        resources.ApplyResources(Me.LineShape8, "LineShape8")
        Me.LineShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape8.Name = "LineShape8"
        '
        'LineShape7
        '
        resources.ApplyResources(Me.LineShape7, "LineShape7")
        Me.LineShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape7.Name = "LineShape7"
        '
        'LineShape13
        '
        resources.ApplyResources(Me.LineShape13, "LineShape13")
        Me.LineShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape13.Name = "Line3"
        '
        'LineShape14
        '
        resources.ApplyResources(Me.LineShape14, "LineShape14")
        Me.LineShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape14.Name = "LineR3"
        '
        'LineShape15
        '
        resources.ApplyResources(Me.LineShape15, "LineShape15")
        Me.LineShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape15.Name = "LineL3"
        '
        'LineShape19
        '
        resources.ApplyResources(Me.LineShape19, "LineShape19")
        Me.LineShape19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape19.Name = "LineR1"
        '
        'LineShape20
        '
        resources.ApplyResources(Me.LineShape20, "LineShape20")
        Me.LineShape20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape20.Name = "LineL1"
        '
        'LineShape21
        '
        resources.ApplyResources(Me.LineShape21, "LineShape21")
        Me.LineShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape21.Name = "Line1"
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Controls.Add(Me.Lab6)
        Me.GroupBox8.Controls.Add(Me.Lab5)
        Me.GroupBox8.Controls.Add(Me.Lab4)
        Me.GroupBox8.Controls.Add(Me.Lab3)
        Me.GroupBox8.Controls.Add(Me.Lab2)
        Me.GroupBox8.Controls.Add(Me.Lab1)
        Me.GroupBox8.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'Lab6
        '
        resources.ApplyResources(Me.Lab6, "Lab6")
        Me.Lab6.ForeColor = System.Drawing.Color.Black
        Me.Lab6.Name = "Lab6"
        '
        'Lab5
        '
        resources.ApplyResources(Me.Lab5, "Lab5")
        Me.Lab5.ForeColor = System.Drawing.Color.Black
        Me.Lab5.Name = "Lab5"
        '
        'Lab4
        '
        resources.ApplyResources(Me.Lab4, "Lab4")
        Me.Lab4.ForeColor = System.Drawing.Color.Black
        Me.Lab4.Name = "Lab4"
        '
        'Lab3
        '
        resources.ApplyResources(Me.Lab3, "Lab3")
        Me.Lab3.ForeColor = System.Drawing.Color.Black
        Me.Lab3.Name = "Lab3"
        '
        'Lab2
        '
        resources.ApplyResources(Me.Lab2, "Lab2")
        Me.Lab2.ForeColor = System.Drawing.Color.Black
        Me.Lab2.Name = "Lab2"
        '
        'Lab1
        '
        resources.ApplyResources(Me.Lab1, "Lab1")
        Me.Lab1.ForeColor = System.Drawing.Color.Black
        Me.Lab1.Name = "Lab1"
        '
        'ShapeContainer2
        '
        resources.ApplyResources(Me.ShapeContainer2, "ShapeContainer2")
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line6, Me.LineR6, Me.LineL6, Me.Line5, Me.LineR5, Me.LineL5, Me.Line4, Me.LineR4, Me.LineL4, Me.Line3, Me.LineR3, Me.LineL3, Me.LineR2, Me.LineL2, Me.Line2, Me.LineR1, Me.LineL1, Me.Line1, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer2.TabStop = False
        '
        'Line6
        '
        resources.ApplyResources(Me.Line6, "Line6")
        Me.Line6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Line6.Name = "Line6"
        '
        'LineR6
        '
        resources.ApplyResources(Me.LineR6, "LineR6")
        Me.LineR6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineR6.Name = "LineR6"
        '
        'LineL6
        '
        resources.ApplyResources(Me.LineL6, "LineL6")
        Me.LineL6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineL6.Name = "LineL6"
        '
        'Line5
        '
        resources.ApplyResources(Me.Line5, "Line5")
        Me.Line5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Line5.Name = "Line5"
        '
        'LineR5
        '
        resources.ApplyResources(Me.LineR5, "LineR5")
        Me.LineR5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineR5.Name = "LineR5"
        '
        'LineL5
        '
        resources.ApplyResources(Me.LineL5, "LineL5")
        Me.LineL5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineL5.Name = "LineL5"
        '
        'Line4
        '
        resources.ApplyResources(Me.Line4, "Line4")
        Me.Line4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Line4.Name = "Line4"
        '
        'LineR4
        '
        resources.ApplyResources(Me.LineR4, "LineR4")
        Me.LineR4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineR4.Name = "LineR4"
        '
        'LineL4
        '
        resources.ApplyResources(Me.LineL4, "LineL4")
        Me.LineL4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineL4.Name = "LineL4"
        '
        'Line3
        '
        resources.ApplyResources(Me.Line3, "Line3")
        Me.Line3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Line3.Name = "Line3"
        '
        'LineR3
        '
        resources.ApplyResources(Me.LineR3, "LineR3")
        Me.LineR3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineR3.Name = "LineR3"
        '
        'LineL3
        '
        resources.ApplyResources(Me.LineL3, "LineL3")
        Me.LineL3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineL3.Name = "LineL3"
        '
        'LineR2
        '
        resources.ApplyResources(Me.LineR2, "LineR2")
        Me.LineR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineR2.Name = "LineR2"
        '
        'LineL2
        '
        resources.ApplyResources(Me.LineL2, "LineL2")
        Me.LineL2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineL2.Name = "LineL2"
        '
        'Line2
        '
        resources.ApplyResources(Me.Line2, "Line2")
        Me.Line2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Line2.Name = "Line2"
        '
        'LineR1
        '
        resources.ApplyResources(Me.LineR1, "LineR1")
        Me.LineR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineR1.Name = "LineR1"
        '
        'LineL1
        '
        resources.ApplyResources(Me.LineL1, "LineL1")
        Me.LineL1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineL1.Name = "LineL1"
        '
        'Line1
        '
        resources.ApplyResources(Me.Line1, "Line1")
        Me.Line1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Line1.Name = "Line1"
        '
        'LineShape6
        '
        resources.ApplyResources(Me.LineShape6, "LineShape6")
        Me.LineShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape6.Name = "LineShape3"
        '
        'LineShape5
        '
        resources.ApplyResources(Me.LineShape5, "LineShape5")
        Me.LineShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape5.Name = "LineShape3"
        '
        'LineShape4
        '
        resources.ApplyResources(Me.LineShape4, "LineShape4")
        Me.LineShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape4.Name = "LineShape3"
        '
        'LineShape3
        '
        resources.ApplyResources(Me.LineShape3, "LineShape3")
        Me.LineShape3.Name = "LineShape3"
        '
        'LineShape2
        '
        resources.ApplyResources(Me.LineShape2, "LineShape2")
        Me.LineShape2.Name = "LineShape2"
        '
        'LineShape1
        '
        resources.ApplyResources(Me.LineShape1, "LineShape1")
        Me.LineShape1.Name = "LineShape1"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.GroupBox11)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'GroupBox11
        '
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Controls.Add(Me.Label86)
        Me.GroupBox11.Controls.Add(Me.Label88)
        Me.GroupBox11.Controls.Add(Me.Label90)
        Me.GroupBox11.Controls.Add(Me.Label95)
        Me.GroupBox11.Controls.Add(Me.Label89)
        Me.GroupBox11.Controls.Add(Me.Label97)
        Me.GroupBox11.Controls.Add(Me.Label87)
        Me.GroupBox11.Controls.Add(Me.Label99)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Name = "Label86"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Name = "Label88"
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Name = "Label90"
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Name = "Label95"
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.BackColor = System.Drawing.Color.White
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Name = "Label89"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.BackColor = System.Drawing.Color.White
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Name = "Label97"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Name = "Label87"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Name = "Label99"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.Label81)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.Label83)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Name = "Label74"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Name = "Label75"
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.BackColor = System.Drawing.Color.White
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Name = "Label76"
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.BackColor = System.Drawing.Color.White
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Name = "Label77"
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.BackColor = System.Drawing.Color.White
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Name = "Label78"
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Name = "Label79"
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.BackColor = System.Drawing.Color.White
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Name = "Label80"
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Name = "Label81"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.BackColor = System.Drawing.Color.White
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Name = "Label82"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.BackColor = System.Drawing.Color.White
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Name = "Label83"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Name = "Label66"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Name = "Label67"
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Name = "Label68"
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Name = "Label69"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Name = "Label55"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Name = "Label56"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Name = "Label57"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Name = "Label58"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Name = "Label59"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Name = "Label63"
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Label60)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Name = "Label25"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Name = "Label62"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Name = "Label24"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Name = "Label61"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Name = "Label23"
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Name = "Label60"
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Panel5)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.Label96)
        Me.Panel5.Controls.Add(Me.Label98)
        Me.Panel5.Controls.Add(Me.Label72)
        Me.Panel5.Controls.Add(Me.Label73)
        Me.Panel5.Controls.Add(Me.Label84)
        Me.Panel5.Controls.Add(Me.Label85)
        Me.Panel5.Controls.Add(Me.Label64)
        Me.Panel5.Controls.Add(Me.Label65)
        Me.Panel5.Controls.Add(Me.Label39)
        Me.Panel5.Controls.Add(Me.Label42)
        Me.Panel5.Controls.Add(Me.Label45)
        Me.Panel5.Controls.Add(Me.Label48)
        Me.Panel5.Controls.Add(Me.Label50)
        Me.Panel5.Controls.Add(Me.Label51)
        Me.Panel5.Controls.Add(Me.Label52)
        Me.Panel5.Controls.Add(Me.Label54)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.Label94)
        Me.Panel5.Controls.Add(Me.Label92)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Label93)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.Label91)
        Me.Panel5.Controls.Add(Me.Label70)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label71)
        Me.Panel5.Controls.Add(Me.Label115)
        Me.Panel5.Controls.Add(Me.Label114)
        Me.Panel5.Controls.Add(Me.Label110)
        Me.Panel5.Name = "Panel5"
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Name = "Label96"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.Sienna
        Me.Label98.Name = "Label98"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Name = "Label72"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.Color.Sienna
        Me.Label73.Name = "Label73"
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Name = "Label84"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.Sienna
        Me.Label85.Name = "Label85"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Name = "Label64"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.Sienna
        Me.Label65.Name = "Label65"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Name = "Label39"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.Sienna
        Me.Label42.Name = "Label42"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Name = "Label45"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.Sienna
        Me.Label48.Name = "Label48"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Name = "Label50"
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.Color.Sienna
        Me.Label51.Name = "Label51"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Name = "Label52"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.Sienna
        Me.Label54.Name = "Label54"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.Sienna
        Me.Label22.Name = "Label22"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.Sienna
        Me.Label20.Name = "Label20"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.Sienna
        Me.Label18.Name = "Label18"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Sienna
        Me.Label16.Name = "Label16"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Sienna
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Sienna
        Me.Label1.Name = "Label1"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Name = "Label94"
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.Sienna
        Me.Label92.Name = "Label92"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Sienna
        Me.Label9.Name = "Label9"
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Name = "Label93"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Sienna
        Me.Label5.Name = "Label5"
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.Sienna
        Me.Label91.Name = "Label91"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.Sienna
        Me.Label70.Name = "Label70"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Sienna
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Sienna
        Me.Label12.Name = "Label12"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Name = "Label71"
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Name = "Label115"
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Name = "Label114"
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Name = "Label110"
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.Lbl_Val55)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Lbl_Val54)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Lbl_Val53)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Lbl_Val55
        '
        resources.ApplyResources(Me.Lbl_Val55, "Lbl_Val55")
        Me.Lbl_Val55.BackColor = System.Drawing.Color.Blue
        Me.Lbl_Val55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val55.ForeColor = System.Drawing.Color.White
        Me.Lbl_Val55.Name = "Lbl_Val55"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Name = "Label26"
        '
        'Lbl_Val54
        '
        resources.ApplyResources(Me.Lbl_Val54, "Lbl_Val54")
        Me.Lbl_Val54.BackColor = System.Drawing.Color.White
        Me.Lbl_Val54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val54.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Val54.Name = "Lbl_Val54"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Name = "Label30"
        '
        'Lbl_Val53
        '
        resources.ApplyResources(Me.Lbl_Val53, "Lbl_Val53")
        Me.Lbl_Val53.BackColor = System.Drawing.Color.White
        Me.Lbl_Val53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val53.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Val53.Name = "Lbl_Val53"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Name = "Label34"
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Lbl_PFT2)
        Me.GroupBox4.Controls.Add(Me.Lbl_F2)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Lbl_Txt12)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Lbl_Val33)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Lbl_Txt11)
        Me.GroupBox4.Controls.Add(Me.Lbl_ST2)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Lbl_PH6)
        Me.GroupBox4.Controls.Add(Me.Lbl_LN6)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Lbl_PH5)
        Me.GroupBox4.Controls.Add(Me.Lbl_LN5)
        Me.GroupBox4.Controls.Add(Me.Lbl_PH4)
        Me.GroupBox4.Controls.Add(Me.Lbl_LN4)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.Lbl_Txt10)
        Me.GroupBox4.Controls.Add(Me.Lbl_QT2)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Lbl_LL6)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Lbl_LL5)
        Me.GroupBox4.Controls.Add(Me.Lbl_LL4)
        Me.GroupBox4.Controls.Add(Me.Lbl_PT2)
        Me.GroupBox4.Controls.Add(Me.Lbl_Txt9)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Lbl_PFT2
        '
        resources.ApplyResources(Me.Lbl_PFT2, "Lbl_PFT2")
        Me.Lbl_PFT2.BackColor = System.Drawing.Color.White
        Me.Lbl_PFT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PFT2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PFT2.Name = "Lbl_PFT2"
        '
        'Lbl_F2
        '
        resources.ApplyResources(Me.Lbl_F2, "Lbl_F2")
        Me.Lbl_F2.BackColor = System.Drawing.Color.White
        Me.Lbl_F2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_F2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_F2.Name = "Lbl_F2"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.BackColor = System.Drawing.Color.Red
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Name = "Label47"
        '
        'Lbl_Txt12
        '
        resources.ApplyResources(Me.Lbl_Txt12, "Lbl_Txt12")
        Me.Lbl_Txt12.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt12.Name = "Lbl_Txt12"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.BackColor = System.Drawing.Color.Green
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Name = "Label46"
        '
        'Lbl_Val33
        '
        resources.ApplyResources(Me.Lbl_Val33, "Lbl_Val33")
        Me.Lbl_Val33.BackColor = System.Drawing.Color.Khaki
        Me.Lbl_Val33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Val33.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Val33.Name = "Lbl_Val33"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.BackColor = System.Drawing.Color.Gold
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Name = "Label36"
        '
        'Lbl_Txt11
        '
        resources.ApplyResources(Me.Lbl_Txt11, "Lbl_Txt11")
        Me.Lbl_Txt11.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt11.Name = "Lbl_Txt11"
        '
        'Lbl_ST2
        '
        resources.ApplyResources(Me.Lbl_ST2, "Lbl_ST2")
        Me.Lbl_ST2.BackColor = System.Drawing.Color.White
        Me.Lbl_ST2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_ST2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_ST2.Name = "Lbl_ST2"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Name = "Label35"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.BackColor = System.Drawing.Color.Red
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Name = "Label44"
        '
        'Lbl_PH6
        '
        resources.ApplyResources(Me.Lbl_PH6, "Lbl_PH6")
        Me.Lbl_PH6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_PH6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PH6.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PH6.Name = "Lbl_PH6"
        '
        'Lbl_LN6
        '
        resources.ApplyResources(Me.Lbl_LN6, "Lbl_LN6")
        Me.Lbl_LN6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_LN6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LN6.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LN6.Name = "Lbl_LN6"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.BackColor = System.Drawing.Color.Green
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Name = "Label43"
        '
        'Lbl_PH5
        '
        resources.ApplyResources(Me.Lbl_PH5, "Lbl_PH5")
        Me.Lbl_PH5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_PH5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PH5.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PH5.Name = "Lbl_PH5"
        '
        'Lbl_LN5
        '
        resources.ApplyResources(Me.Lbl_LN5, "Lbl_LN5")
        Me.Lbl_LN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_LN5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LN5.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LN5.Name = "Lbl_LN5"
        '
        'Lbl_PH4
        '
        resources.ApplyResources(Me.Lbl_PH4, "Lbl_PH4")
        Me.Lbl_PH4.BackColor = System.Drawing.Color.Gold
        Me.Lbl_PH4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PH4.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PH4.Name = "Lbl_PH4"
        '
        'Lbl_LN4
        '
        resources.ApplyResources(Me.Lbl_LN4, "Lbl_LN4")
        Me.Lbl_LN4.BackColor = System.Drawing.Color.Gold
        Me.Lbl_LN4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LN4.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LN4.Name = "Lbl_LN4"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Name = "Label53"
        '
        'Lbl_Txt10
        '
        resources.ApplyResources(Me.Lbl_Txt10, "Lbl_Txt10")
        Me.Lbl_Txt10.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt10.Name = "Lbl_Txt10"
        '
        'Lbl_QT2
        '
        resources.ApplyResources(Me.Lbl_QT2, "Lbl_QT2")
        Me.Lbl_QT2.BackColor = System.Drawing.Color.White
        Me.Lbl_QT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_QT2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_QT2.Name = "Lbl_QT2"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.BackColor = System.Drawing.Color.Gold
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Name = "Label33"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.BackColor = System.Drawing.Color.Red
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Name = "Label41"
        '
        'Lbl_LL6
        '
        resources.ApplyResources(Me.Lbl_LL6, "Lbl_LL6")
        Me.Lbl_LL6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_LL6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LL6.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LL6.Name = "Lbl_LL6"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.BackColor = System.Drawing.Color.Green
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Name = "Label40"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Name = "Label32"
        '
        'Lbl_LL5
        '
        resources.ApplyResources(Me.Lbl_LL5, "Lbl_LL5")
        Me.Lbl_LL5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_LL5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LL5.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LL5.Name = "Lbl_LL5"
        '
        'Lbl_LL4
        '
        resources.ApplyResources(Me.Lbl_LL4, "Lbl_LL4")
        Me.Lbl_LL4.BackColor = System.Drawing.Color.Gold
        Me.Lbl_LL4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LL4.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LL4.Name = "Lbl_LL4"
        '
        'Lbl_PT2
        '
        resources.ApplyResources(Me.Lbl_PT2, "Lbl_PT2")
        Me.Lbl_PT2.BackColor = System.Drawing.Color.White
        Me.Lbl_PT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PT2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PT2.Name = "Lbl_PT2"
        '
        'Lbl_Txt9
        '
        resources.ApplyResources(Me.Lbl_Txt9, "Lbl_Txt9")
        Me.Lbl_Txt9.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt9.Name = "Lbl_Txt9"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.BackColor = System.Drawing.Color.Red
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Name = "Label38"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Name = "Label27"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.BackColor = System.Drawing.Color.Green
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Name = "Label37"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.BackColor = System.Drawing.Color.Gold
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Name = "Label31"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.BackColor = System.Drawing.Color.Gold
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Name = "Label28"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Name = "Label29"
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Lbl_PFT)
        Me.GroupBox3.Controls.Add(Me.Lbl_PF3)
        Me.GroupBox3.Controls.Add(Me.Lbl_PF2)
        Me.GroupBox3.Controls.Add(Me.Lbl_PF1)
        Me.GroupBox3.Controls.Add(Me.Lbl_Txt8)
        Me.GroupBox3.Controls.Add(Me.Lbl_ST)
        Me.GroupBox3.Controls.Add(Me.Lbl_S3)
        Me.GroupBox3.Controls.Add(Me.Lbl_S2)
        Me.GroupBox3.Controls.Add(Me.Lbl_S1)
        Me.GroupBox3.Controls.Add(Me.Lbl_Txt7)
        Me.GroupBox3.Controls.Add(Me.Lbl_QT)
        Me.GroupBox3.Controls.Add(Me.Lbl_Q3)
        Me.GroupBox3.Controls.Add(Me.Lbl_Q2)
        Me.GroupBox3.Controls.Add(Me.Lbl_Q1)
        Me.GroupBox3.Controls.Add(Me.Lbl_Txt6)
        Me.GroupBox3.Controls.Add(Me.Lbl_PT)
        Me.GroupBox3.Controls.Add(Me.Lbl_P3)
        Me.GroupBox3.Controls.Add(Me.Lbl_P2)
        Me.GroupBox3.Controls.Add(Me.Lbl_P1)
        Me.GroupBox3.Controls.Add(Me.Lbl_Txt5)
        Me.GroupBox3.Controls.Add(Me.Lbl_F1)
        Me.GroupBox3.Controls.Add(Me.Lbl_Txt4)
        Me.GroupBox3.Controls.Add(Me.Lbl_PH3)
        Me.GroupBox3.Controls.Add(Me.Lbl_I3)
        Me.GroupBox3.Controls.Add(Me.Lbl_PH2)
        Me.GroupBox3.Controls.Add(Me.Lbl_I2)
        Me.GroupBox3.Controls.Add(Me.Lbl_PH1)
        Me.GroupBox3.Controls.Add(Me.Lbl_I1)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.Lbl_Txt3)
        Me.GroupBox3.Controls.Add(Me.Lbl_LN3)
        Me.GroupBox3.Controls.Add(Me.Lbl_LN2)
        Me.GroupBox3.Controls.Add(Me.Lbl_LN1)
        Me.GroupBox3.Controls.Add(Me.Lbl_Txt2)
        Me.GroupBox3.Controls.Add(Me.Lbl_LL3)
        Me.GroupBox3.Controls.Add(Me.Lbl_LL2)
        Me.GroupBox3.Controls.Add(Me.Lbl_LL1)
        Me.GroupBox3.Controls.Add(Me.Lbl_Txt1)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Lbl_PFT
        '
        resources.ApplyResources(Me.Lbl_PFT, "Lbl_PFT")
        Me.Lbl_PFT.BackColor = System.Drawing.Color.White
        Me.Lbl_PFT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PFT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PFT.Name = "Lbl_PFT"
        '
        'Lbl_PF3
        '
        resources.ApplyResources(Me.Lbl_PF3, "Lbl_PF3")
        Me.Lbl_PF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_PF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PF3.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PF3.Name = "Lbl_PF3"
        '
        'Lbl_PF2
        '
        resources.ApplyResources(Me.Lbl_PF2, "Lbl_PF2")
        Me.Lbl_PF2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_PF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PF2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PF2.Name = "Lbl_PF2"
        '
        'Lbl_PF1
        '
        resources.ApplyResources(Me.Lbl_PF1, "Lbl_PF1")
        Me.Lbl_PF1.BackColor = System.Drawing.Color.Gold
        Me.Lbl_PF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PF1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PF1.Name = "Lbl_PF1"
        '
        'Lbl_Txt8
        '
        resources.ApplyResources(Me.Lbl_Txt8, "Lbl_Txt8")
        Me.Lbl_Txt8.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt8.Name = "Lbl_Txt8"
        '
        'Lbl_ST
        '
        resources.ApplyResources(Me.Lbl_ST, "Lbl_ST")
        Me.Lbl_ST.BackColor = System.Drawing.Color.White
        Me.Lbl_ST.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_ST.ForeColor = System.Drawing.Color.Black
        Me.Lbl_ST.Name = "Lbl_ST"
        '
        'Lbl_S3
        '
        resources.ApplyResources(Me.Lbl_S3, "Lbl_S3")
        Me.Lbl_S3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_S3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_S3.ForeColor = System.Drawing.Color.Black
        Me.Lbl_S3.Name = "Lbl_S3"
        '
        'Lbl_S2
        '
        resources.ApplyResources(Me.Lbl_S2, "Lbl_S2")
        Me.Lbl_S2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_S2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_S2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_S2.Name = "Lbl_S2"
        '
        'Lbl_S1
        '
        resources.ApplyResources(Me.Lbl_S1, "Lbl_S1")
        Me.Lbl_S1.BackColor = System.Drawing.Color.Gold
        Me.Lbl_S1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_S1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_S1.Name = "Lbl_S1"
        '
        'Lbl_Txt7
        '
        resources.ApplyResources(Me.Lbl_Txt7, "Lbl_Txt7")
        Me.Lbl_Txt7.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt7.Name = "Lbl_Txt7"
        '
        'Lbl_QT
        '
        resources.ApplyResources(Me.Lbl_QT, "Lbl_QT")
        Me.Lbl_QT.BackColor = System.Drawing.Color.White
        Me.Lbl_QT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_QT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_QT.Name = "Lbl_QT"
        '
        'Lbl_Q3
        '
        resources.ApplyResources(Me.Lbl_Q3, "Lbl_Q3")
        Me.Lbl_Q3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_Q3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Q3.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Q3.Name = "Lbl_Q3"
        '
        'Lbl_Q2
        '
        resources.ApplyResources(Me.Lbl_Q2, "Lbl_Q2")
        Me.Lbl_Q2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_Q2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Q2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Q2.Name = "Lbl_Q2"
        '
        'Lbl_Q1
        '
        resources.ApplyResources(Me.Lbl_Q1, "Lbl_Q1")
        Me.Lbl_Q1.BackColor = System.Drawing.Color.Gold
        Me.Lbl_Q1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Q1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Q1.Name = "Lbl_Q1"
        '
        'Lbl_Txt6
        '
        resources.ApplyResources(Me.Lbl_Txt6, "Lbl_Txt6")
        Me.Lbl_Txt6.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt6.Name = "Lbl_Txt6"
        '
        'Lbl_PT
        '
        resources.ApplyResources(Me.Lbl_PT, "Lbl_PT")
        Me.Lbl_PT.BackColor = System.Drawing.Color.White
        Me.Lbl_PT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PT.Name = "Lbl_PT"
        '
        'Lbl_P3
        '
        resources.ApplyResources(Me.Lbl_P3, "Lbl_P3")
        Me.Lbl_P3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_P3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P3.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P3.Name = "Lbl_P3"
        '
        'Lbl_P2
        '
        resources.ApplyResources(Me.Lbl_P2, "Lbl_P2")
        Me.Lbl_P2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_P2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P2.Name = "Lbl_P2"
        '
        'Lbl_P1
        '
        resources.ApplyResources(Me.Lbl_P1, "Lbl_P1")
        Me.Lbl_P1.BackColor = System.Drawing.Color.Gold
        Me.Lbl_P1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P1.Name = "Lbl_P1"
        '
        'Lbl_Txt5
        '
        resources.ApplyResources(Me.Lbl_Txt5, "Lbl_Txt5")
        Me.Lbl_Txt5.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt5.Name = "Lbl_Txt5"
        '
        'Lbl_F1
        '
        resources.ApplyResources(Me.Lbl_F1, "Lbl_F1")
        Me.Lbl_F1.BackColor = System.Drawing.Color.White
        Me.Lbl_F1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_F1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_F1.Name = "Lbl_F1"
        '
        'Lbl_Txt4
        '
        resources.ApplyResources(Me.Lbl_Txt4, "Lbl_Txt4")
        Me.Lbl_Txt4.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt4.Name = "Lbl_Txt4"
        '
        'Lbl_PH3
        '
        resources.ApplyResources(Me.Lbl_PH3, "Lbl_PH3")
        Me.Lbl_PH3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_PH3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PH3.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PH3.Name = "Lbl_PH3"
        '
        'Lbl_I3
        '
        resources.ApplyResources(Me.Lbl_I3, "Lbl_I3")
        Me.Lbl_I3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_I3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_I3.ForeColor = System.Drawing.Color.Black
        Me.Lbl_I3.Name = "Lbl_I3"
        '
        'Lbl_PH2
        '
        resources.ApplyResources(Me.Lbl_PH2, "Lbl_PH2")
        Me.Lbl_PH2.BackColor = System.Drawing.Color.LightGreen
        Me.Lbl_PH2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PH2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PH2.Name = "Lbl_PH2"
        '
        'Lbl_I2
        '
        resources.ApplyResources(Me.Lbl_I2, "Lbl_I2")
        Me.Lbl_I2.BackColor = System.Drawing.Color.LightGreen
        Me.Lbl_I2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_I2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_I2.Name = "Lbl_I2"
        '
        'Lbl_PH1
        '
        resources.ApplyResources(Me.Lbl_PH1, "Lbl_PH1")
        Me.Lbl_PH1.BackColor = System.Drawing.Color.Khaki
        Me.Lbl_PH1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_PH1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_PH1.Name = "Lbl_PH1"
        '
        'Lbl_I1
        '
        resources.ApplyResources(Me.Lbl_I1, "Lbl_I1")
        Me.Lbl_I1.BackColor = System.Drawing.Color.Khaki
        Me.Lbl_I1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_I1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_I1.Name = "Lbl_I1"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Name = "Label49"
        '
        'Lbl_Txt3
        '
        resources.ApplyResources(Me.Lbl_Txt3, "Lbl_Txt3")
        Me.Lbl_Txt3.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt3.Name = "Lbl_Txt3"
        '
        'Lbl_LN3
        '
        resources.ApplyResources(Me.Lbl_LN3, "Lbl_LN3")
        Me.Lbl_LN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_LN3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LN3.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LN3.Name = "Lbl_LN3"
        '
        'Lbl_LN2
        '
        resources.ApplyResources(Me.Lbl_LN2, "Lbl_LN2")
        Me.Lbl_LN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_LN2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LN2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LN2.Name = "Lbl_LN2"
        '
        'Lbl_LN1
        '
        resources.ApplyResources(Me.Lbl_LN1, "Lbl_LN1")
        Me.Lbl_LN1.BackColor = System.Drawing.Color.Gold
        Me.Lbl_LN1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LN1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LN1.Name = "Lbl_LN1"
        '
        'Lbl_Txt2
        '
        resources.ApplyResources(Me.Lbl_Txt2, "Lbl_Txt2")
        Me.Lbl_Txt2.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt2.Name = "Lbl_Txt2"
        '
        'Lbl_LL3
        '
        resources.ApplyResources(Me.Lbl_LL3, "Lbl_LL3")
        Me.Lbl_LL3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_LL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LL3.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LL3.Name = "Lbl_LL3"
        '
        'Lbl_LL2
        '
        resources.ApplyResources(Me.Lbl_LL2, "Lbl_LL2")
        Me.Lbl_LL2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_LL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LL2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LL2.Name = "Lbl_LL2"
        '
        'Lbl_LL1
        '
        resources.ApplyResources(Me.Lbl_LL1, "Lbl_LL1")
        Me.Lbl_LL1.BackColor = System.Drawing.Color.Gold
        Me.Lbl_LL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_LL1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_LL1.Name = "Lbl_LL1"
        '
        'Lbl_Txt1
        '
        resources.ApplyResources(Me.Lbl_Txt1, "Lbl_Txt1")
        Me.Lbl_Txt1.BackColor = System.Drawing.Color.White
        Me.Lbl_Txt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Txt1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Txt1.Name = "Lbl_Txt1"
        '
        'GroupBox9
        '
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.Label14)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape30, Me.LineShape29, Me.LineShape28, Me.LineShape27, Me.LineShape26, Me.LineShape25, Me.LineShape10, Me.LineShape11, Me.LineShape12, Me.LineShape16, Me.LineShape17, Me.LineShape18, Me.LineShape22, Me.LineShape23, Me.LineShape24})
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape30
        '
        resources.ApplyResources(Me.LineShape30, "LineShape30")
        Me.LineShape30.Name = "LineShape30"
        '
        'LineShape29
        '
        resources.ApplyResources(Me.LineShape29, "LineShape29")
        Me.LineShape29.Name = "LineShape29"
        '
        'LineShape28
        '
        resources.ApplyResources(Me.LineShape28, "LineShape28")
        Me.LineShape28.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape28.Name = "LineShape28"
        '
        'LineShape27
        '
        resources.ApplyResources(Me.LineShape27, "LineShape27")
        Me.LineShape27.Name = "LineShape27"
        '
        'LineShape26
        '
        resources.ApplyResources(Me.LineShape26, "LineShape26")
        Me.LineShape26.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape26.Name = "LineShape26"
        '
        'LineShape25
        '
        resources.ApplyResources(Me.LineShape25, "LineShape25")
        Me.LineShape25.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape25.Name = "LineShape25"
        '
        'LineShape10
        '
        resources.ApplyResources(Me.LineShape10, "LineShape10")
        Me.LineShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape10.Name = "Line5"
        '
        'LineShape11
        '
        resources.ApplyResources(Me.LineShape11, "LineShape11")
        Me.LineShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape11.Name = "LineR5"
        '
        'LineShape12
        '
        resources.ApplyResources(Me.LineShape12, "LineShape12")
        Me.LineShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape12.Name = "LineL5"
        '
        'LineShape16
        '
        resources.ApplyResources(Me.LineShape16, "LineShape16")
        Me.LineShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape16.Name = "Line3"
        '
        'LineShape17
        '
        resources.ApplyResources(Me.LineShape17, "LineShape17")
        Me.LineShape17.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape17.Name = "LineR3"
        '
        'LineShape18
        '
        resources.ApplyResources(Me.LineShape18, "LineShape18")
        Me.LineShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape18.Name = "LineL3"
        '
        'LineShape22
        '
        resources.ApplyResources(Me.LineShape22, "LineShape22")
        Me.LineShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape22.Name = "LineR1"
        '
        'LineShape23
        '
        resources.ApplyResources(Me.LineShape23, "LineShape23")
        Me.LineShape23.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape23.Name = "LineL1"
        '
        'LineShape24
        '
        resources.ApplyResources(Me.LineShape24, "LineShape24")
        Me.LineShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape24.Name = "Line1"
        '
        'Frm_DisPlayElect
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_DisPlayElect"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Lab2 As System.Windows.Forms.Label
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Val55 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val54 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val53 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_PFT2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_F2 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt12 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val33 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt11 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ST2 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Lbl_PH6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LN6 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Lbl_PH5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LN5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_PH4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LN4 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt10 As System.Windows.Forms.Label
    Friend WithEvents Lbl_QT2 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LL6 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LL5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LL4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_PT2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt9 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_PFT As System.Windows.Forms.Label
    Friend WithEvents Lbl_PF3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_PF2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_PF1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt8 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ST As System.Windows.Forms.Label
    Friend WithEvents Lbl_S3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_S2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_S1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_QT As System.Windows.Forms.Label
    Friend WithEvents Lbl_Q3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Q2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Q1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_PT As System.Windows.Forms.Label
    Friend WithEvents Lbl_P3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_P1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_F1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_PH3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_I3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_PH2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_I2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_PH1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_I1 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LN3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LN2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LN1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LL3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LL2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_LL1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
