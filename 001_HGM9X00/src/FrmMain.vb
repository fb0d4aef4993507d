Imports NorleNix.Public
Imports NorleNix.Comm
Imports UserControl.UserControlChart
Imports UserControl
Imports System.IO.Ports
Imports HGM9X00.Comm
Imports System.Threading
Imports System.Net.Sockets
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TmrAlarm As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar2 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TLSBtnCancel As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ComboBoxMain As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ComboBoxShow As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents IpAddr1 As HGM9X00.IpAddr
    Friend WithEvents 比较ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 仅保存PLCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开PLCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 波特率ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BitsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 停止位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BitsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HPM6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HPM6PPUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HPM6ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HPM6PPUToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 是否加密通讯ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 不加密ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 加密ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel

#Region "定义变量"

    Dim LFlag As Boolean = False
    Dim PNodeIndex As Integer
    Dim ChildIndex As Integer


    '判定电控报警
    Dim NetErr As Boolean = False
    ''' <summary>
    ''' This field initializer runs when FrmMain is constructed, after the base constructor and
    ''' before InitializeComponent. Each FrmMain gets its own instance.
    ''' </summary>
    Dim tempWarnfr As New NorleNix.FrmWarning

   
    Dim sumCount As Integer
    Dim ShowCom As Boolean = False

    ''' <summary>
    ''' This is a System.Timers.Timer, not a Windows Forms timer. Unless SynchronizingObject is set,
    ''' its Elapsed event fires on a thread-pool thread, so handlers must marshal to the UI thread
    ''' with Invoke before touching controls.
    ''' </summary>
    Public WithEvents TimerLoop As New System.Timers.Timer
    Private TimerLoop_Flag As Boolean
    Private IPbytes() As Byte
    ''' <summary>
    ''' The socket is not added to components, so the Dispose override below does not close it. The
    ''' same holds for TimerLoop.
    ''' </summary>
    Private Receive As UdpClient


    ''' <summary>
    ''' Declared without an As clause, so its type is Object. Arithmetic and comparisons on it are
    ''' late-bound.
    ''' </summary>
    Private count = 0


    Public SplitState As Boolean = True
    Dim SplitRefresh As Boolean = False

    Private TreeFix As Boolean = True


#End Region

    ''' <summary>
    ''' InitializeComponent must come before any use of the control fields. By this point, field
    ''' initializers such as TimerLoop and tempWarnfr have already run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' components stays Nothing when the designer created no components. When disposing is
            ' False the call comes from the finalizer, and managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
