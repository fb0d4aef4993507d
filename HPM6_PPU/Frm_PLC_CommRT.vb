' Declares the controls and working state of the Frm_PLC_CommRT window: two buttons, three panels,
' a tab control with two pages, and many labels, custom combo boxes and custom numeric up-down
' boxes. The constructor only calls InitializeComponent, so the control fields hold controls only
' once that call has set them. The arrays, load flag, digit string and last-selection buffers are
' declared here without being filled, apart from the flag's False start and the two fixed-size
' buffers. Dispose releases the components container and then the base form, in that order, and
' the base step still runs if the first step throws.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_PLC_CommRT
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is Friend, so any code in the same assembly can reach it. Each is also
    ''' WithEvents, so a Sub with a Handles clause on the field follows whatever control the field
    ''' currently holds: assigning a new control unhooks the handlers from the old one and hooks
    ''' them to the new one. Setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' TabControl1, TabPage1 and TabPage2 are separate fields. Removing a page from the tab
    ''' control's TabPages collection does not clear its field, and the field does not put the page
    ''' back on its own.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The combo boxes use the project's own MyCombobox type, not the stock ComboBox. Their numeric
    ''' suffixes are out of order in this list, so find a control by its name, never by where it
    ''' sits among these declarations.
    ''' </summary>
    Friend WithEvents ComboBox80 As UserControl.MyCombobox
    Friend WithEvents ComboBox40 As UserControl.MyCombobox
    Friend WithEvents ComboBox79 As UserControl.MyCombobox
    Friend WithEvents ComboBox36 As UserControl.MyCombobox
    Friend WithEvents ComboBox78 As UserControl.MyCombobox
    Friend WithEvents ComboBox32 As UserControl.MyCombobox
    Friend WithEvents ComboBox77 As UserControl.MyCombobox
    Friend WithEvents ComboBox28 As UserControl.MyCombobox
    Friend WithEvents ComboBox76 As UserControl.MyCombobox
    Friend WithEvents ComboBox39 As UserControl.MyCombobox
    Friend WithEvents ComboBox75 As UserControl.MyCombobox
    Friend WithEvents ComboBox24 As UserControl.MyCombobox
    Friend WithEvents ComboBox74 As UserControl.MyCombobox
    Friend WithEvents ComboBox35 As UserControl.MyCombobox
    Friend WithEvents ComboBox73 As UserControl.MyCombobox
    Friend WithEvents ComboBox20 As UserControl.MyCombobox
    Friend WithEvents ComboBox72 As UserControl.MyCombobox
    Friend WithEvents ComboBox31 As UserControl.MyCombobox
    Friend WithEvents ComboBox71 As UserControl.MyCombobox
    Friend WithEvents ComboBox16 As UserControl.MyCombobox
    Friend WithEvents ComboBox70 As UserControl.MyCombobox
    Friend WithEvents ComboBox27 As UserControl.MyCombobox
    Friend WithEvents ComboBox69 As UserControl.MyCombobox
    Friend WithEvents ComboBox12 As UserControl.MyCombobox
    Friend WithEvents ComboBox68 As UserControl.MyCombobox
    Friend WithEvents ComboBox23 As UserControl.MyCombobox
    Friend WithEvents ComboBox67 As UserControl.MyCombobox
    Friend WithEvents ComboBox8 As UserControl.MyCombobox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox66 As UserControl.MyCombobox
    Friend WithEvents ComboBox19 As UserControl.MyCombobox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox65 As UserControl.MyCombobox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As UserControl.MyCombobox
    Friend WithEvents ComboBox64 As UserControl.MyCombobox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox15 As UserControl.MyCombobox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox63 As UserControl.MyCombobox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox62 As UserControl.MyCombobox
    Friend WithEvents ComboBox11 As UserControl.MyCombobox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBox38 As UserControl.MyCombobox
    Friend WithEvents ComboBox61 As UserControl.MyCombobox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox34 As UserControl.MyCombobox
    Friend WithEvents ComboBox60 As UserControl.MyCombobox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox30 As UserControl.MyCombobox
    Friend WithEvents ComboBox59 As UserControl.MyCombobox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox58 As UserControl.MyCombobox
    Friend WithEvents ComboBox26 As UserControl.MyCombobox
    Friend WithEvents ComboBox57 As UserControl.MyCombobox
    Friend WithEvents ComboBox7 As UserControl.MyCombobox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox22 As UserControl.MyCombobox
    Friend WithEvents ComboBox56 As UserControl.MyCombobox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox55 As UserControl.MyCombobox
    Friend WithEvents ComboBox37 As UserControl.MyCombobox
    Friend WithEvents ComboBox54 As UserControl.MyCombobox
    Friend WithEvents ComboBox18 As UserControl.MyCombobox
    Friend WithEvents ComboBox33 As UserControl.MyCombobox
    Friend WithEvents ComboBox53 As UserControl.MyCombobox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents ComboBox52 As UserControl.MyCombobox
    Friend WithEvents ComboBox29 As UserControl.MyCombobox
    Friend WithEvents ComboBox51 As UserControl.MyCombobox
    Friend WithEvents ComboBox14 As UserControl.MyCombobox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox25 As UserControl.MyCombobox
    Friend WithEvents ComboBox50 As UserControl.MyCombobox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox49 As UserControl.MyCombobox
    Friend WithEvents ComboBox21 As UserControl.MyCombobox
    ''' <summary>
    ''' The up-down boxes use the project's own MyNumericUpDown type. Like the combo boxes, they are
    ''' declared in mixed numeric order, so the suffix is the only reliable way to tell one from
    ''' another.
    ''' </summary>
    Friend WithEvents NumericUpDown20 As UserControl.MyNumericUpDown
    Friend WithEvents ComboBox10 As UserControl.MyCombobox
    Friend WithEvents ComboBox48 As UserControl.MyCombobox
    Friend WithEvents NumericUpDown10 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown19 As UserControl.MyNumericUpDown
    Friend WithEvents ComboBox17 As UserControl.MyCombobox
    Friend WithEvents ComboBox47 As UserControl.MyCombobox
    Friend WithEvents NumericUpDown9 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown18 As UserControl.MyNumericUpDown
    Friend WithEvents ComboBox4 As UserControl.MyCombobox
    Friend WithEvents ComboBox46 As UserControl.MyCombobox
    Friend WithEvents NumericUpDown8 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown17 As UserControl.MyNumericUpDown
    Friend WithEvents ComboBox13 As UserControl.MyCombobox
    Friend WithEvents ComboBox45 As UserControl.MyCombobox
    Friend WithEvents NumericUpDown7 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown16 As UserControl.MyNumericUpDown
    Friend WithEvents ComboBox6 As UserControl.MyCombobox
    Friend WithEvents ComboBox44 As UserControl.MyCombobox
    Friend WithEvents NumericUpDown6 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown15 As UserControl.MyNumericUpDown
    Friend WithEvents ComboBox9 As UserControl.MyCombobox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown5 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown14 As UserControl.MyNumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox43 As UserControl.MyCombobox
    Friend WithEvents NumericUpDown4 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown13 As UserControl.MyNumericUpDown
    Friend WithEvents ComboBox5 As UserControl.MyCombobox
    Friend WithEvents ComboBox42 As UserControl.MyCombobox
    Friend WithEvents NumericUpDown3 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown12 As UserControl.MyNumericUpDown
    Friend WithEvents ComboBox2 As UserControl.MyCombobox
    Friend WithEvents ComboBox41 As UserControl.MyCombobox
    Friend WithEvents NumericUpDown2 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown11 As UserControl.MyNumericUpDown
    Friend WithEvents ComboBox3 As UserControl.MyCombobox
    Friend WithEvents NumericUpDown1 As UserControl.MyNumericUpDown
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown50 As UserControl.MyNumericUpDown
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown39 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown49 As UserControl.MyNumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown37 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown48 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown22 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown35 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown47 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown24 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown33 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown46 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown26 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown31 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown45 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown28 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown29 As UserControl.MyNumericUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown30 As UserControl.MyNumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown44 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown32 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown27 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown43 As UserControl.MyNumericUpDown
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown25 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown42 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown34 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown23 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown41 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown36 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown21 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown38 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown40 As UserControl.MyNumericUpDown
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown60 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown59 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown58 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown57 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown56 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown55 As UserControl.MyNumericUpDown
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown54 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown53 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown52 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown51 As UserControl.MyNumericUpDown

    ''' <summary>
    ''' IDs and RIDs are typed as the stock NumericUpDown, and the four arrays below as the stock
    ''' ComboBox. As declared, each array is Nothing and has no length. Indexing one, reading its
    ''' Length or looping over it before an array is assigned throws a NullReferenceException.
    ''' </summary>
    Private IDs As NumericUpDown()
    ''' <summary>
    ''' type1 and data1 share a suffix, as do type2 and data2. Nothing in these declarations ties
    ''' their lengths together. Code that walks a pair in step with one index must make sure both
    ''' arrays have the same length, or the shorter one throws IndexOutOfRangeException.
    ''' </summary>
    Private type1 As ComboBox()
    Private data1 As ComboBox()
    Private type2 As ComboBox()
    Private data2 As ComboBox()
    Private RIDs As NumericUpDown()
    ''' <summary>
    ''' The False initialiser runs when each instance is created, after the base Form constructor
    ''' and before the constructor body calls InitializeComponent. So any event raised while the
    ''' constructor sets up the controls sees IsLoad as False.
    ''' </summary>
    Private IsLoad As Boolean = False

    ''' <summary>
    ''' Holds the ten decimal digit characters in order, so a digit's position equals its value. For
    ''' example, charSet.IndexOf("7"c) returns 7 and charSet.IndexOf("A"c) returns -1. Being Const,
    ''' the string is fixed when the code is built and cannot be changed at run time.
    ''' </summary>
    Private Const charSet As String = "0123456789"

    ''' <summary>
    ''' In VB the number in parentheses is the upper bound, so LastSelect1 has 20 elements, indexed
    ''' 0 to 19, and index 20 throws IndexOutOfRangeException. If _LastSelect is a structure, each
    ''' element starts with default field values. If it is a class, each element starts as Nothing
    ''' and must be created before its members are read.
    ''' </summary>
    Private LastSelect1(19) As _LastSelect
    ''' <summary>
    ''' LastSelect2 is a second 20-element array of the same type with its own storage. Writing
    ''' LastSelect1(i) leaves LastSelect2(i) unchanged, and the reverse is also true.
    ''' </summary>
    Private LastSelect2(19) As _LastSelect

    ''' <summary>
    ''' The constructor's only step is InitializeComponent. Control fields read before that call are
    ''' still Nothing, so the call must stay first if code is added after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even when disposing the components container
        ' throws. Without it, an exception there would skip the base cleanup of the form's window
        ' and child controls.
        Try
            ' The container is disposed only when disposing is True, meaning Dispose was called
            ' directly and not from a finalizer, where managed objects may already be gone. The
            ' Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the IContainer disposes each component that was added to it.
                ' Components never added to the container are not released by this call.
                components.Dispose()
            End If
        Finally
            ' The base Form's Dispose releases the window handle and disposes the controls in its
            ' Controls collection. Passing disposing through keeps the same
            ' direct-versus-finalizer choice for that cleanup.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
