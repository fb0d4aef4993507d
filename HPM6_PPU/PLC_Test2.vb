' Declares the controls of a Windows Forms window as Friend WithEvents fields, plus private arrays
' that can hold Label and PictureBox references. The fields fall into repeating groups: a panel,
' numbered caption labels and Lbl_Var labels counting down from 40 to 6. Then come picture boxes
' interleaved with labels, a timer and PowerPacks line shapes. The arrays start as Nothing and
' must be assigned before any element is read. After that, a control can be reached by index
' rather than by its field name.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PLC_Test2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these fields through Handles clauses. Assigning a
    ''' new object to such a field moves those handlers to the new object, and setting it to Nothing
    ''' detaches them. Friend makes the fields reachable from any other code in the same assembly.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Captions Label185 to Label189 are declared next to Lbl_Var_40 down to Lbl_Var_36. The next
    ''' groups follow the same five-and-five pattern with caption numbers rising by ten, for example
    ''' Label195 to Label199 beside Lbl_Var_35 to Lbl_Var_31.
    ''' </summary>
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    ''' <summary>
    ''' Lbl_Var numbers descend both within and across groups, so the highest number is declared
    ''' first. Code that maps an index to one of these labels has to go by the number in the name,
    ''' not by the order of declaration.
    ''' </summary>
    Friend WithEvents Lbl_Var_40 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_39 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_38 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_37 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_36 As System.Windows.Forms.Label
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_35 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_34 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_33 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_32 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_31 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_30 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_29 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_28 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_27 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_26 As System.Windows.Forms.Label
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_25 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_24 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_23 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_22 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_21 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel28 and Panel29 break the numeric order of the panels, but their groups carry Lbl_Var_20
    ''' down to Lbl_Var_11, continuing the descending sequence after Panel33.
    ''' </summary>
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_20 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_19 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_18 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_17 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_16 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_15 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_14 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_13 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_12 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_11 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_10 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_9 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_8 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Var_6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel35 is followed by only three captions, Label175 to Label177, and no Lbl_Var labels, so
    ''' the descending sequence ends at Lbl_Var_6 in the Panel34 group.
    ''' </summary>
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Ten picture boxes, PictureBox10 down to PictureBox1, are interleaved with labels Label11
    ''' down to Label2.
    ''' </summary>
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the thread that runs the form's message loop, so its
    ''' handler can change these labels and picture boxes directly. A Tick handler that runs longer
    ''' than the interval delays later ticks rather than overlapping them.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' PowerPacks line shapes are not controls in their own right; the ShapeContainer that hosts
    ''' them draws them, so LineShape1 to LineShape4 appear only while attached to it.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape

    ''' <summary>
    ''' Class-level Dim fields are Private and are declared here without bounds, so each array is
    ''' Nothing until assigned. Reading Length or an element before that throws a
    ''' NullReferenceException. The elements are references, so changing a property through an
    ''' element changes the control shown on the form.
    ''' </summary>
    Dim CounterLbls() As Label
    Dim CounterPics() As PictureBox
    Dim TimerLbls() As Label
    ''' <summary>
    ''' TimerLblsC and TimerPicsC are separate arrays from TimerLbls and TimerPics, so each one is
    ''' sized and filled on its own.
    ''' </summary>
    Dim TimerLblsC() As Label
    Dim TimerPics() As PictureBox
    Dim TimerPicsC() As PictureBox
    Dim VarLbls() As Label

    ''' <summary>
    ''' The four ID arrays are independent Label arrays; nothing in these declarations ties an index
    ''' in one of them to the same index in another.
    ''' </summary>
    Dim Flag_ID_Lbls() As Label
    Dim Counter_ID_Lbls() As Label
    Dim Timer_ID_Lbls() As Label
    Dim Variable_ID_Lbls() As Label

    ''' <summary>
    ''' The Cycle_Timer group holds three Label arrays for IDs, values and pulses plus one
    ''' PictureBox array for values. Because they are distinct arrays, the declarations do not keep
    ''' their lengths equal.
    ''' </summary>
    Dim Cycle_Timer_ID_lbls() As Label
    Dim Cycle_Timer_Value_lbls() As Label
    Dim Cycle_Timer_Pulse_lbls() As Label
    Dim Cycle_Timer_Value_pics() As PictureBox

    ''' <summary>
    ''' Comm_lbls, Comm_Value1_lbls and Comm_Value2_lbls are three independent Label arrays. Like
    ''' the others they need assignment before use, and ReDim Preserve on one of them leaves the
    ''' other two at their current size.
    ''' </summary>
    Dim Comm_lbls() As Label
    Dim Comm_Value1_lbls() As Label
    Dim Comm_Value2_lbls() As Label

End Class
