<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_实时1_9120
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents TmrDisplay As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Private components As System.ComponentModel.IContainer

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

    ''' <summary>
    ''' The live view: readings in a grid, the input lamps (Panel2) and output lamps (Panel3),
    ''' the other lamps, the keys and the five alarm lists with their headers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.TmrDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Location = New System.Drawing.Point(10, 10)
        Me.Panel1.Size = New System.Drawing.Size(920, 900)
        Me.Controls.Add(Me.Panel1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Location = New System.Drawing.Point(10, 10)
        Me.Panel2.Size = New System.Drawing.Size(480, 36)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In1", .Location = New System.Drawing.Point(4, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In2", .Location = New System.Drawing.Point(44, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In3", .Location = New System.Drawing.Point(84, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In4", .Location = New System.Drawing.Point(124, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In5", .Location = New System.Drawing.Point(164, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In6", .Location = New System.Drawing.Point(204, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In7", .Location = New System.Drawing.Point(244, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In8", .Location = New System.Drawing.Point(284, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In9", .Location = New System.Drawing.Point(324, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In10", .Location = New System.Drawing.Point(364, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In11", .Location = New System.Drawing.Point(404, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel2.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "In12", .Location = New System.Drawing.Point(444, 2), .Size = New System.Drawing.Size(32, 32), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom})
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Location = New System.Drawing.Point(510, 10)
        Me.Panel3.Size = New System.Drawing.Size(244, 22)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel3.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "Out1", .Location = New System.Drawing.Point(4, 2), .Size = New System.Drawing.Size(16, 16)})
        Me.Panel3.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "Out2", .Location = New System.Drawing.Point(28, 2), .Size = New System.Drawing.Size(16, 16)})
        Me.Panel3.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "Out3", .Location = New System.Drawing.Point(52, 2), .Size = New System.Drawing.Size(16, 16)})
        Me.Panel3.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "Out4", .Location = New System.Drawing.Point(76, 2), .Size = New System.Drawing.Size(16, 16)})
        Me.Panel3.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "Out5", .Location = New System.Drawing.Point(100, 2), .Size = New System.Drawing.Size(16, 16)})
        Me.Panel3.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "Out6", .Location = New System.Drawing.Point(124, 2), .Size = New System.Drawing.Size(16, 16)})
        Me.Panel3.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "Out7", .Location = New System.Drawing.Point(148, 2), .Size = New System.Drawing.Size(16, 16)})
        Me.Panel3.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "Out8", .Location = New System.Drawing.Point(172, 2), .Size = New System.Drawing.Size(16, 16)})
        Me.Panel3.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "Out9", .Location = New System.Drawing.Point(196, 2), .Size = New System.Drawing.Size(16, 16)})
        Me.Panel3.Controls.Add(New System.Windows.Forms.PictureBox With {.Name = "Out10", .Location = New System.Drawing.Point(220, 2), .Size = New System.Drawing.Size(16, 16)})
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Location = New System.Drawing.Point(10, 54)
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Location = New System.Drawing.Point(46, 54)
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Location = New System.Drawing.Point(82, 54)
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Location = New System.Drawing.Point(118, 54)
        Me.PictureBox13.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox13)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Location = New System.Drawing.Point(154, 54)
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox14)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Location = New System.Drawing.Point(190, 54)
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox15)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Location = New System.Drawing.Point(226, 54)
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox16)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Location = New System.Drawing.Point(262, 54)
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox17)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Location = New System.Drawing.Point(298, 54)
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox18)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Location = New System.Drawing.Point(334, 54)
        Me.PictureBox19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox19)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Location = New System.Drawing.Point(370, 54)
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox24)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Location = New System.Drawing.Point(406, 54)
        Me.PictureBox25.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox25)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Location = New System.Drawing.Point(442, 54)
        Me.PictureBox26.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox26)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Location = New System.Drawing.Point(478, 54)
        Me.PictureBox27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox27)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Location = New System.Drawing.Point(514, 54)
        Me.PictureBox29.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox29)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Location = New System.Drawing.Point(550, 54)
        Me.PictureBox30.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox30)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Location = New System.Drawing.Point(586, 54)
        Me.PictureBox31.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox31)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Location = New System.Drawing.Point(622, 54)
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox32)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Location = New System.Drawing.Point(658, 54)
        Me.PictureBox33.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox33)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Location = New System.Drawing.Point(694, 54)
        Me.PictureBox34.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox34)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Location = New System.Drawing.Point(730, 54)
        Me.PictureBox35.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Panel1.Controls.Add(Me.PictureBox35)
        Me.Button1.Name = "Button1"
        Me.Button1.Location = New System.Drawing.Point(10, 98)
        Me.Button1.Size = New System.Drawing.Size(70, 24)
        Me.Button1.Text = "1"
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Button2.Name = "Button2"
        Me.Button2.Location = New System.Drawing.Point(84, 98)
        Me.Button2.Size = New System.Drawing.Size(70, 24)
        Me.Button2.Text = "2"
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Button3.Name = "Button3"
        Me.Button3.Location = New System.Drawing.Point(158, 98)
        Me.Button3.Size = New System.Drawing.Size(70, 24)
        Me.Button3.Text = "3"
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Button4.Name = "Button4"
        Me.Button4.Location = New System.Drawing.Point(232, 98)
        Me.Button4.Size = New System.Drawing.Size(70, 24)
        Me.Button4.Text = "4"
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Button5.Name = "Button5"
        Me.Button5.Location = New System.Drawing.Point(306, 98)
        Me.Button5.Size = New System.Drawing.Size(70, 24)
        Me.Button5.Text = "5"
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Button6.Name = "Button6"
        Me.Button6.Location = New System.Drawing.Point(380, 98)
        Me.Button6.Size = New System.Drawing.Size(70, 24)
        Me.Button6.Text = "6"
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Button7.Name = "Button7"
        Me.Button7.Location = New System.Drawing.Point(454, 98)
        Me.Button7.Size = New System.Drawing.Size(70, 24)
        Me.Button7.Text = "7"
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Button8.Name = "Button8"
        Me.Button8.Location = New System.Drawing.Point(528, 98)
        Me.Button8.Size = New System.Drawing.Size(70, 24)
        Me.Button8.Text = "8"
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Button9.Name = "Button9"
        Me.Button9.Location = New System.Drawing.Point(602, 98)
        Me.Button9.Size = New System.Drawing.Size(70, 24)
        Me.Button9.Text = "9"
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Button10.Name = "Button10"
        Me.Button10.Location = New System.Drawing.Point(676, 98)
        Me.Button10.Size = New System.Drawing.Size(70, 24)
        Me.Button10.Text = "10"
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Button11.Name = "Button11"
        Me.Button11.Location = New System.Drawing.Point(750, 98)
        Me.Button11.Size = New System.Drawing.Size(70, 24)
        Me.Button11.Text = "11"
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Button12.Name = "Button12"
        Me.Button12.Location = New System.Drawing.Point(824, 98)
        Me.Button12.Size = New System.Drawing.Size(70, 24)
        Me.Button12.Text = "12"
        Me.Panel1.Controls.Add(Me.Button12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Location = New System.Drawing.Point(10, 130)
        Me.GroupBox3.Size = New System.Drawing.Size(140, 22)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Location = New System.Drawing.Point(160, 130)
        Me.GroupBox9.Size = New System.Drawing.Size(140, 22)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Location = New System.Drawing.Point(310, 130)
        Me.GroupBox11.Size = New System.Drawing.Size(140, 22)
        Me.Panel1.Controls.Add(Me.GroupBox11)
        Me.Label1.Name = "Label1"
        Me.Label1.Location = New System.Drawing.Point(10, 160)
        Me.Label1.Size = New System.Drawing.Size(220, 20)
        Me.Label1.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Label2.Name = "Label2"
        Me.Label2.Location = New System.Drawing.Point(235, 160)
        Me.Label2.Size = New System.Drawing.Size(220, 20)
        Me.Label2.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Label3.Name = "Label3"
        Me.Label3.Location = New System.Drawing.Point(460, 160)
        Me.Label3.Size = New System.Drawing.Size(220, 20)
        Me.Label3.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Label4.Name = "Label4"
        Me.Label4.Location = New System.Drawing.Point(685, 160)
        Me.Label4.Size = New System.Drawing.Size(220, 20)
        Me.Label4.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Label5.Name = "Label5"
        Me.Label5.Location = New System.Drawing.Point(10, 182)
        Me.Label5.Size = New System.Drawing.Size(220, 20)
        Me.Label5.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Label6.Name = "Label6"
        Me.Label6.Location = New System.Drawing.Point(235, 182)
        Me.Label6.Size = New System.Drawing.Size(220, 20)
        Me.Label6.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Label7.Name = "Label7"
        Me.Label7.Location = New System.Drawing.Point(460, 182)
        Me.Label7.Size = New System.Drawing.Size(220, 20)
        Me.Label7.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Label8.Name = "Label8"
        Me.Label8.Location = New System.Drawing.Point(685, 182)
        Me.Label8.Size = New System.Drawing.Size(220, 20)
        Me.Label8.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Label9.Name = "Label9"
        Me.Label9.Location = New System.Drawing.Point(10, 204)
        Me.Label9.Size = New System.Drawing.Size(220, 20)
        Me.Label9.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Label10.Name = "Label10"
        Me.Label10.Location = New System.Drawing.Point(235, 204)
        Me.Label10.Size = New System.Drawing.Size(220, 20)
        Me.Label10.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Label11.Name = "Label11"
        Me.Label11.Location = New System.Drawing.Point(460, 204)
        Me.Label11.Size = New System.Drawing.Size(220, 20)
        Me.Label11.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Label12.Name = "Label12"
        Me.Label12.Location = New System.Drawing.Point(685, 204)
        Me.Label12.Size = New System.Drawing.Size(220, 20)
        Me.Label12.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(10, 226)
        Me.Label17.Size = New System.Drawing.Size(220, 20)
        Me.Label17.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Label18.Name = "Label18"
        Me.Label18.Location = New System.Drawing.Point(235, 226)
        Me.Label18.Size = New System.Drawing.Size(220, 20)
        Me.Label18.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Label21.Name = "Label21"
        Me.Label21.Location = New System.Drawing.Point(460, 226)
        Me.Label21.Size = New System.Drawing.Size(220, 20)
        Me.Label21.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Label22.Name = "Label22"
        Me.Label22.Location = New System.Drawing.Point(685, 226)
        Me.Label22.Size = New System.Drawing.Size(220, 20)
        Me.Label22.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Label23.Name = "Label23"
        Me.Label23.Location = New System.Drawing.Point(10, 248)
        Me.Label23.Size = New System.Drawing.Size(220, 20)
        Me.Label23.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Label24.Name = "Label24"
        Me.Label24.Location = New System.Drawing.Point(235, 248)
        Me.Label24.Size = New System.Drawing.Size(220, 20)
        Me.Label24.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Label27.Name = "Label27"
        Me.Label27.Location = New System.Drawing.Point(460, 248)
        Me.Label27.Size = New System.Drawing.Size(220, 20)
        Me.Label27.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Label28.Name = "Label28"
        Me.Label28.Location = New System.Drawing.Point(685, 248)
        Me.Label28.Size = New System.Drawing.Size(220, 20)
        Me.Label28.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Label29.Name = "Label29"
        Me.Label29.Location = New System.Drawing.Point(10, 270)
        Me.Label29.Size = New System.Drawing.Size(220, 20)
        Me.Label29.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Label30.Name = "Label30"
        Me.Label30.Location = New System.Drawing.Point(235, 270)
        Me.Label30.Size = New System.Drawing.Size(220, 20)
        Me.Label30.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Label31.Name = "Label31"
        Me.Label31.Location = New System.Drawing.Point(460, 270)
        Me.Label31.Size = New System.Drawing.Size(220, 20)
        Me.Label31.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Label32.Name = "Label32"
        Me.Label32.Location = New System.Drawing.Point(685, 270)
        Me.Label32.Size = New System.Drawing.Size(220, 20)
        Me.Label32.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Label33.Name = "Label33"
        Me.Label33.Location = New System.Drawing.Point(10, 292)
        Me.Label33.Size = New System.Drawing.Size(220, 20)
        Me.Label33.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Label34.Name = "Label34"
        Me.Label34.Location = New System.Drawing.Point(235, 292)
        Me.Label34.Size = New System.Drawing.Size(220, 20)
        Me.Label34.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Label35.Name = "Label35"
        Me.Label35.Location = New System.Drawing.Point(460, 292)
        Me.Label35.Size = New System.Drawing.Size(220, 20)
        Me.Label35.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Label36.Name = "Label36"
        Me.Label36.Location = New System.Drawing.Point(685, 292)
        Me.Label36.Size = New System.Drawing.Size(220, 20)
        Me.Label36.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Label38.Name = "Label38"
        Me.Label38.Location = New System.Drawing.Point(10, 314)
        Me.Label38.Size = New System.Drawing.Size(220, 20)
        Me.Label38.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Label40.Name = "Label40"
        Me.Label40.Location = New System.Drawing.Point(235, 314)
        Me.Label40.Size = New System.Drawing.Size(220, 20)
        Me.Label40.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Label41.Name = "Label41"
        Me.Label41.Location = New System.Drawing.Point(460, 314)
        Me.Label41.Size = New System.Drawing.Size(220, 20)
        Me.Label41.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Label42.Name = "Label42"
        Me.Label42.Location = New System.Drawing.Point(685, 314)
        Me.Label42.Size = New System.Drawing.Size(220, 20)
        Me.Label42.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Label48.Name = "Label48"
        Me.Label48.Location = New System.Drawing.Point(10, 336)
        Me.Label48.Size = New System.Drawing.Size(220, 20)
        Me.Label48.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Label50.Name = "Label50"
        Me.Label50.Location = New System.Drawing.Point(235, 336)
        Me.Label50.Size = New System.Drawing.Size(220, 20)
        Me.Label50.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Label51.Name = "Label51"
        Me.Label51.Location = New System.Drawing.Point(460, 336)
        Me.Label51.Size = New System.Drawing.Size(220, 20)
        Me.Label51.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Label52.Name = "Label52"
        Me.Label52.Location = New System.Drawing.Point(685, 336)
        Me.Label52.Size = New System.Drawing.Size(220, 20)
        Me.Label52.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Label53.Name = "Label53"
        Me.Label53.Location = New System.Drawing.Point(10, 358)
        Me.Label53.Size = New System.Drawing.Size(220, 20)
        Me.Label53.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Label54.Name = "Label54"
        Me.Label54.Location = New System.Drawing.Point(235, 358)
        Me.Label54.Size = New System.Drawing.Size(220, 20)
        Me.Label54.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Label55.Name = "Label55"
        Me.Label55.Location = New System.Drawing.Point(460, 358)
        Me.Label55.Size = New System.Drawing.Size(220, 20)
        Me.Label55.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Label56.Name = "Label56"
        Me.Label56.Location = New System.Drawing.Point(685, 358)
        Me.Label56.Size = New System.Drawing.Size(220, 20)
        Me.Label56.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Label57.Name = "Label57"
        Me.Label57.Location = New System.Drawing.Point(10, 380)
        Me.Label57.Size = New System.Drawing.Size(220, 20)
        Me.Label57.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Label58.Name = "Label58"
        Me.Label58.Location = New System.Drawing.Point(235, 380)
        Me.Label58.Size = New System.Drawing.Size(220, 20)
        Me.Label58.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Label66.Name = "Label66"
        Me.Label66.Location = New System.Drawing.Point(460, 380)
        Me.Label66.Size = New System.Drawing.Size(220, 20)
        Me.Label66.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Label82.Name = "Label82"
        Me.Label82.Location = New System.Drawing.Point(685, 380)
        Me.Label82.Size = New System.Drawing.Size(220, 20)
        Me.Label82.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Label90.Name = "Label90"
        Me.Label90.Location = New System.Drawing.Point(10, 402)
        Me.Label90.Size = New System.Drawing.Size(220, 20)
        Me.Label90.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label90)
        Me.Label91.Name = "Label91"
        Me.Label91.Location = New System.Drawing.Point(235, 402)
        Me.Label91.Size = New System.Drawing.Size(220, 20)
        Me.Label91.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label91)
        Me.Label92.Name = "Label92"
        Me.Label92.Location = New System.Drawing.Point(460, 402)
        Me.Label92.Size = New System.Drawing.Size(220, 20)
        Me.Label92.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label92)
        Me.Label96.Name = "Label96"
        Me.Label96.Location = New System.Drawing.Point(685, 402)
        Me.Label96.Size = New System.Drawing.Size(220, 20)
        Me.Label96.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label96)
        Me.Label97.Name = "Label97"
        Me.Label97.Location = New System.Drawing.Point(10, 424)
        Me.Label97.Size = New System.Drawing.Size(220, 20)
        Me.Label97.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label97)
        Me.Label99.Name = "Label99"
        Me.Label99.Location = New System.Drawing.Point(235, 424)
        Me.Label99.Size = New System.Drawing.Size(220, 20)
        Me.Label99.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label99)
        Me.Label103.Name = "Label103"
        Me.Label103.Location = New System.Drawing.Point(460, 424)
        Me.Label103.Size = New System.Drawing.Size(220, 20)
        Me.Label103.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label103)
        Me.Label115.Name = "Label115"
        Me.Label115.Location = New System.Drawing.Point(685, 424)
        Me.Label115.Size = New System.Drawing.Size(220, 20)
        Me.Label115.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label115)
        Me.Label118.Name = "Label118"
        Me.Label118.Location = New System.Drawing.Point(10, 446)
        Me.Label118.Size = New System.Drawing.Size(220, 20)
        Me.Label118.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label118)
        Me.Label120.Name = "Label120"
        Me.Label120.Location = New System.Drawing.Point(235, 446)
        Me.Label120.Size = New System.Drawing.Size(220, 20)
        Me.Label120.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label120)
        Me.Label123.Name = "Label123"
        Me.Label123.Location = New System.Drawing.Point(460, 446)
        Me.Label123.Size = New System.Drawing.Size(220, 20)
        Me.Label123.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label123)
        Me.Label126.Name = "Label126"
        Me.Label126.Location = New System.Drawing.Point(685, 446)
        Me.Label126.Size = New System.Drawing.Size(220, 20)
        Me.Label126.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label126)
        Me.Label131.Name = "Label131"
        Me.Label131.Location = New System.Drawing.Point(10, 468)
        Me.Label131.Size = New System.Drawing.Size(220, 20)
        Me.Label131.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label131)
        Me.Label132.Name = "Label132"
        Me.Label132.Location = New System.Drawing.Point(235, 468)
        Me.Label132.Size = New System.Drawing.Size(220, 20)
        Me.Label132.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label132)
        Me.Label133.Name = "Label133"
        Me.Label133.Location = New System.Drawing.Point(460, 468)
        Me.Label133.Size = New System.Drawing.Size(220, 20)
        Me.Label133.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label133)
        Me.Label134.Name = "Label134"
        Me.Label134.Location = New System.Drawing.Point(685, 468)
        Me.Label134.Size = New System.Drawing.Size(220, 20)
        Me.Label134.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label134)
        Me.Label135.Name = "Label135"
        Me.Label135.Location = New System.Drawing.Point(10, 490)
        Me.Label135.Size = New System.Drawing.Size(220, 20)
        Me.Label135.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label135)
        Me.Label136.Name = "Label136"
        Me.Label136.Location = New System.Drawing.Point(235, 490)
        Me.Label136.Size = New System.Drawing.Size(220, 20)
        Me.Label136.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label136)
        Me.Label137.Name = "Label137"
        Me.Label137.Location = New System.Drawing.Point(460, 490)
        Me.Label137.Size = New System.Drawing.Size(220, 20)
        Me.Label137.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label137)
        Me.Label138.Name = "Label138"
        Me.Label138.Location = New System.Drawing.Point(685, 490)
        Me.Label138.Size = New System.Drawing.Size(220, 20)
        Me.Label138.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label138)
        Me.Label139.Name = "Label139"
        Me.Label139.Location = New System.Drawing.Point(10, 512)
        Me.Label139.Size = New System.Drawing.Size(220, 20)
        Me.Label139.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label139)
        Me.Label142.Name = "Label142"
        Me.Label142.Location = New System.Drawing.Point(235, 512)
        Me.Label142.Size = New System.Drawing.Size(220, 20)
        Me.Label142.AutoEllipsis = True
        Me.Panel1.Controls.Add(Me.Label142)
        Me.Label43.Name = "Label43"
        Me.Label43.Location = New System.Drawing.Point(10, 544)
        Me.Label43.Size = New System.Drawing.Size(170, 18)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Location = New System.Drawing.Point(10, 564)
        Me.ListBox1.Size = New System.Drawing.Size(170, 120)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Label44.Name = "Label44"
        Me.Label44.Location = New System.Drawing.Point(190, 544)
        Me.Label44.Size = New System.Drawing.Size(170, 18)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Location = New System.Drawing.Point(190, 564)
        Me.ListBox2.Size = New System.Drawing.Size(170, 120)
        Me.Panel1.Controls.Add(Me.ListBox2)
        Me.Label45.Name = "Label45"
        Me.Label45.Location = New System.Drawing.Point(370, 544)
        Me.Label45.Size = New System.Drawing.Size(170, 18)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Location = New System.Drawing.Point(370, 564)
        Me.ListBox3.Size = New System.Drawing.Size(170, 120)
        Me.Panel1.Controls.Add(Me.ListBox3)
        Me.Label46.Name = "Label46"
        Me.Label46.Location = New System.Drawing.Point(550, 544)
        Me.Label46.Size = New System.Drawing.Size(170, 18)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Location = New System.Drawing.Point(550, 564)
        Me.ListBox4.Size = New System.Drawing.Size(170, 120)
        Me.Panel1.Controls.Add(Me.ListBox4)
        Me.Label47.Name = "Label47"
        Me.Label47.Location = New System.Drawing.Point(730, 544)
        Me.Label47.Size = New System.Drawing.Size(170, 18)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Location = New System.Drawing.Point(730, 564)
        Me.ListBox5.Size = New System.Drawing.Size(170, 120)
        Me.Panel1.Controls.Add(Me.ListBox5)
        Me.TmrDisplay.Interval = 500
        Me.TmrDisplay.Enabled = True
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(940, 640)
        Me.Name = "Frm_实时1_9120"
        Me.Text = "模块状态"
        Me.ResumeLayout(False)
    End Sub
End Class
