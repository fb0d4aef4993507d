' Declares the controls and a few state fields of a Windows Forms window made of panels holding 32
' check boxes, sixteen cboStr combo boxes, many more MyCombobox lists, sixteen labels and radio
' buttons. Every control field is declared WithEvents, so any method of the partial class that
' names one in a Handles clause is attached to that control's events automatically when the field
' is assigned, and moves to the new control if the field is reassigned. The last five fields hold
' state, not controls. Option Strict Off relaxes type checking only for code in this file,
' allowing implicit narrowing conversions and late-bound calls on Object values.
Option Strict Off
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_LA
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Panel field only holds a reference. The order of these declarations decides neither which
    ''' panel contains which control nor the layout or tab order.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The check boxes are numbered 1 to 32 with no gaps, each once, but declared in an interleaved
    ''' order (17, 15, 19 … then 18, 16, 20 …). Reordering these lines changes nothing at run time.
    ''' </summary>
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Sixteen fields share the cboStr_ prefix, numbered 1 to 16 and declared from 16 down to 1.
    ''' Their type comes from the UserControl namespace, so any behaviour beyond that of a plain
    ''' list control is set by that control's own code, not by this form.
    ''' </summary>
    Friend WithEvents cboStr_16 As UserControl.MyCombobox
    Friend WithEvents cboStr_15 As UserControl.MyCombobox
    Friend WithEvents cboStr_14 As UserControl.MyCombobox
    Friend WithEvents cboStr_13 As UserControl.MyCombobox
    Friend WithEvents cboStr_12 As UserControl.MyCombobox
    Friend WithEvents cboStr_11 As UserControl.MyCombobox
    Friend WithEvents cboStr_10 As UserControl.MyCombobox
    Friend WithEvents cboStr_9 As UserControl.MyCombobox
    Friend WithEvents cboStr_8 As UserControl.MyCombobox
    Friend WithEvents cboStr_7 As UserControl.MyCombobox
    Friend WithEvents cboStr_6 As UserControl.MyCombobox
    Friend WithEvents cboStr_5 As UserControl.MyCombobox
    Friend WithEvents cboStr_4 As UserControl.MyCombobox
    Friend WithEvents cboStr_3 As UserControl.MyCombobox
    Friend WithEvents cboStr_2 As UserControl.MyCombobox
    Friend WithEvents cboStr_1 As UserControl.MyCombobox
    ''' <summary>
    ''' The ComboBox fields run from 1 to 60 without gaps, plus 111, 112, 114 and 115, with no 113.
    ''' A lookup that builds a name such as "ComboBox" &amp; n finds no field for n from 61 to 110
    ''' or for 113.
    ''' </summary>
    Friend WithEvents ComboBox45 As UserControl.MyCombobox
    Friend WithEvents ComboBox43 As UserControl.MyCombobox
    Friend WithEvents ComboBox46 As UserControl.MyCombobox
    Friend WithEvents ComboBox44 As UserControl.MyCombobox
    Friend WithEvents ComboBox47 As UserControl.MyCombobox
    Friend WithEvents ComboBox41 As UserControl.MyCombobox
    Friend WithEvents ComboBox48 As UserControl.MyCombobox
    Friend WithEvents ComboBox42 As UserControl.MyCombobox
    Friend WithEvents ComboBox49 As UserControl.MyCombobox
    Friend WithEvents ComboBox39 As UserControl.MyCombobox
    Friend WithEvents ComboBox50 As UserControl.MyCombobox
    Friend WithEvents ComboBox40 As UserControl.MyCombobox
    Friend WithEvents ComboBox51 As UserControl.MyCombobox
    Friend WithEvents ComboBox37 As UserControl.MyCombobox
    Friend WithEvents ComboBox52 As UserControl.MyCombobox
    Friend WithEvents ComboBox38 As UserControl.MyCombobox
    Friend WithEvents ComboBox53 As UserControl.MyCombobox
    Friend WithEvents ComboBox19 As UserControl.MyCombobox
    Friend WithEvents ComboBox54 As UserControl.MyCombobox
    Friend WithEvents ComboBox20 As UserControl.MyCombobox
    Friend WithEvents ComboBox55 As UserControl.MyCombobox
    Friend WithEvents ComboBox17 As UserControl.MyCombobox
    Friend WithEvents ComboBox56 As UserControl.MyCombobox
    Friend WithEvents ComboBox18 As UserControl.MyCombobox
    Friend WithEvents ComboBox57 As UserControl.MyCombobox
    Friend WithEvents ComboBox15 As UserControl.MyCombobox
    Friend WithEvents ComboBox58 As UserControl.MyCombobox
    Friend WithEvents ComboBox16 As UserControl.MyCombobox
    Friend WithEvents ComboBox59 As UserControl.MyCombobox
    Friend WithEvents ComboBox60 As UserControl.MyCombobox
    Friend WithEvents ComboBox14 As UserControl.MyCombobox
    Friend WithEvents ComboBox13 As UserControl.MyCombobox
    ''' <summary>
    ''' Labels 1 to 16 each appear exactly once, interleaved with the combo boxes in no numeric
    ''' order.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox21 As UserControl.MyCombobox
    Friend WithEvents ComboBox1 As UserControl.MyCombobox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox22 As UserControl.MyCombobox
    Friend WithEvents ComboBox23 As UserControl.MyCombobox
    Friend WithEvents ComboBox2 As UserControl.MyCombobox
    Friend WithEvents ComboBox24 As UserControl.MyCombobox
    Friend WithEvents ComboBox112 As UserControl.MyCombobox
    Friend WithEvents ComboBox25 As UserControl.MyCombobox
    Friend WithEvents ComboBox10 As UserControl.MyCombobox
    Friend WithEvents ComboBox26 As UserControl.MyCombobox
    Friend WithEvents ComboBox6 As UserControl.MyCombobox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox111 As UserControl.MyCombobox
    Friend WithEvents ComboBox27 As UserControl.MyCombobox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox28 As UserControl.MyCombobox
    Friend WithEvents ComboBox5 As UserControl.MyCombobox
    Friend WithEvents ComboBox29 As UserControl.MyCombobox
    Friend WithEvents ComboBox114 As UserControl.MyCombobox
    Friend WithEvents ComboBox30 As UserControl.MyCombobox
    Friend WithEvents ComboBox9 As UserControl.MyCombobox
    Friend WithEvents ComboBox31 As UserControl.MyCombobox
    Friend WithEvents ComboBox7 As UserControl.MyCombobox
    Friend WithEvents ComboBox32 As UserControl.MyCombobox
    Friend WithEvents ComboBox12 As UserControl.MyCombobox
    Friend WithEvents ComboBox33 As UserControl.MyCombobox
    Friend WithEvents ComboBox3 As UserControl.MyCombobox
    Friend WithEvents ComboBox34 As UserControl.MyCombobox
    Friend WithEvents ComboBox115 As UserControl.MyCombobox
    Friend WithEvents ComboBox35 As UserControl.MyCombobox
    Friend WithEvents ComboBox11 As UserControl.MyCombobox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As UserControl.MyCombobox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox36 As UserControl.MyCombobox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As UserControl.MyCombobox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Radio buttons clear each other only when they share a parent container. So whichever panel
    ''' each button is placed in decides which buttons switch each other off, and buttons in
    ''' different panels stay independent.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' From Panel21 down to Panel17, each panel is followed by buttons 2n−11 and 2n−10. For
    ''' example, Panel20 is followed by 2×20−11 = 29 and 30, and Panel17 by 23.
    ''' </summary>
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Dim at class level makes this field and the four below it private to Frm_LA. The Friend
    ''' controls above, by contrast, can be reached by other code in the same assembly.
    ''' </summary>
    Dim ThisConfig As BigConfig
    ''' <summary>
    ''' Typed As Object, so in a file with Option Strict Off, member calls on it are bound at run
    ''' time. A misspelt or absent member then fails only when the call runs, raising
    ''' MissingMemberException, rather than at compile time. It starts as Nothing.
    ''' </summary>
    Dim XQAdd As Object
    ''' <summary>
    ''' Both arrays are declared without bounds, so each stays Nothing until an array is assigned or
    ''' ReDim runs. Reading Length or indexing before that throws NullReferenceException. Only
    ''' objects of the ComboBox type or types derived from it can be stored.
    ''' </summary>
    Dim combs1() As ComboBox
    Dim combs2() As ComboBox
    ''' <summary>
    ''' Starts as False, the Boolean default, until code in the class sets it.
    ''' </summary>
    Dim ByHand As Boolean
End Class
