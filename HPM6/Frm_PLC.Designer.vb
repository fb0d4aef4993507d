Partial Class Frm_PLC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_PLC))
        Me.FLPMain = New System.Windows.Forms.FlowLayoutPanel
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.TSBOpen = New System.Windows.Forms.ToolStripButton
        Me.TSBSearch = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PLC_NewLabel = New System.Windows.Forms.ToolStripButton
        Me.PLC_NewVariable = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSBTimer = New System.Windows.Forms.ToolStripButton
        Me.TSBCounter = New System.Windows.Forms.ToolStripButton
        Me.TSBFun = New System.Windows.Forms.ToolStripButton
        Me.TSB_CycleTimer = New System.Windows.Forms.ToolStripButton
        Me.TSB_CommRT = New System.Windows.Forms.ToolStripButton
        Me.TSB_CustomDis = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.SetFlag = New System.Windows.Forms.ToolStripButton
        Me.ResetFlag = New System.Windows.Forms.ToolStripButton
        Me.ToggleFlag = New System.Windows.Forms.ToolStripButton
        Me.DriveFlag = New System.Windows.Forms.ToolStripButton
        Me.IncrementCounter = New System.Windows.Forms.ToolStripButton
        Me.DecrementCounter = New System.Windows.Forms.ToolStripButton
        Me.ResetCounter = New System.Windows.Forms.ToolStripButton
        Me.Delay = New System.Windows.Forms.ToolStripButton
        Me.TriggerFunction = New System.Windows.Forms.ToolStripButton
        Me.ResetAlarm = New System.Windows.Forms.ToolStripButton
        Me.Out_Parameter = New System.Windows.Forms.ToolStripButton
        Me.Out_CycleTimer = New System.Windows.Forms.ToolStripButton
        Me.Out_CommRT = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.PLC_FlagTest = New System.Windows.Forms.ToolStripButton
        Me.PLC_Counter = New System.Windows.Forms.ToolStripButton
        Me.PLC_Timer = New System.Windows.Forms.ToolStripButton
        Me.PLC_Instrument = New System.Windows.Forms.ToolStripButton
        Me.PLC_Variable = New System.Windows.Forms.ToolStripButton
        Me.PLC_Time = New System.Windows.Forms.ToolStripButton
        Me.PLC_DayOfWeek = New System.Windows.Forms.ToolStripButton
        Me.PLC_DayOfMonth = New System.Windows.Forms.ToolStripButton
        Me.PLC_Week = New System.Windows.Forms.ToolStripButton
        Me.PLC_Month = New System.Windows.Forms.ToolStripButton
        Me.PLC_Year = New System.Windows.Forms.ToolStripButton
        Me.PLC_Button = New System.Windows.Forms.ToolStripButton
        Me.PLC_Parameter = New System.Windows.Forms.ToolStripButton
        Me.PLC_CycleTimer = New System.Windows.Forms.ToolStripButton
        Me.PLC_CommRT = New System.Windows.Forms.ToolStripButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btnAddPage = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PicLine = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmRename = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmInsert = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmMoveLeft = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmMoveRight = New System.Windows.Forms.ToolStripMenuItem
        Me.TSBDebug = New System.Windows.Forms.ToolStripButton
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PicLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FLPMain
        '
        resources.ApplyResources(Me.FLPMain, "FLPMain")
        Me.FLPMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FLPMain.ContextMenuStrip = Me.ContextMenuStrip2
        Me.FLPMain.Name = "FLPMain"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmPaste})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        resources.ApplyResources(Me.ContextMenuStrip2, "ContextMenuStrip2")
        '
        'tsmPaste
        '
        Me.tsmPaste.Name = "tsmPaste"
        resources.ApplyResources(Me.tsmPaste, "tsmPaste")
        '
        'ToolStrip3
        '
        resources.ApplyResources(Me.ToolStrip3, "ToolStrip3")
        Me.ToolStrip3.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ToolStrip3.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSBOpen, Me.TSBSearch, Me.ToolStripSeparator2, Me.PLC_NewLabel, Me.PLC_NewVariable, Me.ToolStripSeparator1, Me.TSBTimer, Me.TSBCounter, Me.TSBFun, Me.TSB_CycleTimer, Me.TSB_CommRT, Me.TSB_CustomDis})
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'TSBOpen
        '
        resources.ApplyResources(Me.TSBOpen, "TSBOpen")
        Me.TSBOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBOpen.Image = My.Resources.Resources.folder_13
        Me.TSBOpen.Margin = New System.Windows.Forms.Padding(0)
        Me.TSBOpen.Name = "TSBOpen"
        '
        'TSBSearch
        '
        resources.ApplyResources(Me.TSBSearch, "TSBSearch")
        Me.TSBSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBSearch.Image = My.Resources.Resources.PrintPreviewHS
        Me.TSBSearch.Name = "TSBSearch"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'PLC_NewLabel
        '
        resources.ApplyResources(Me.PLC_NewLabel, "PLC_NewLabel")
        Me.PLC_NewLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_NewLabel.Image = My.Resources.Resources.NoteHS
        Me.PLC_NewLabel.Name = "PLC_NewLabel"
        '
        'PLC_NewVariable
        '
        resources.ApplyResources(Me.PLC_NewVariable, "PLC_NewVariable")
        Me.PLC_NewVariable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_NewVariable.Image = My.Resources.Resources.xy
        Me.PLC_NewVariable.Name = "PLC_NewVariable"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'TSBTimer
        '
        resources.ApplyResources(Me.TSBTimer, "TSBTimer")
        Me.TSBTimer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBTimer.Image = My.Resources.Resources.SetTimer
        Me.TSBTimer.Name = "TSBTimer"
        '
        'TSBCounter
        '
        resources.ApplyResources(Me.TSBCounter, "TSBCounter")
        Me.TSBCounter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBCounter.Image = My.Resources.Resources.SetCounter
        Me.TSBCounter.Name = "TSBCounter"
        '
        'TSBFun
        '
        resources.ApplyResources(Me.TSBFun, "TSBFun")
        Me.TSBFun.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBFun.Image = My.Resources.Resources.SetTriggerFunction
        Me.TSBFun.Name = "TSBFun"
        '
        'TSB_CycleTimer
        '
        resources.ApplyResources(Me.TSB_CycleTimer, "TSB_CycleTimer")
        Me.TSB_CycleTimer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_CycleTimer.Image = My.Resources.Resources.Cycletimer
        Me.TSB_CycleTimer.Name = "TSB_CycleTimer"
        '
        'TSB_CommRT
        '
        resources.ApplyResources(Me.TSB_CommRT, "TSB_CommRT")
        Me.TSB_CommRT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_CommRT.Image = My.Resources.Resources.commrt
        Me.TSB_CommRT.Name = "TSB_CommRT"
        '
        'TSB_CustomDis
        '
        resources.ApplyResources(Me.TSB_CustomDis, "TSB_CustomDis")
        Me.TSB_CustomDis.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_CustomDis.Image = My.Resources.Resources.zdyxs
        Me.TSB_CustomDis.Name = "TSB_CustomDis"
        '
        'ToolStrip2
        '
        resources.ApplyResources(Me.ToolStrip2, "ToolStrip2")
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetFlag, Me.ResetFlag, Me.ToggleFlag, Me.DriveFlag, Me.IncrementCounter, Me.DecrementCounter, Me.ResetCounter, Me.Delay, Me.TriggerFunction, Me.ResetAlarm, Me.Out_Parameter, Me.Out_CycleTimer, Me.Out_CommRT, Me.TSBDebug})
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'SetFlag
        '
        resources.ApplyResources(Me.SetFlag, "SetFlag")
        Me.SetFlag.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SetFlag.Image = My.Resources.Resources.SetFlag
        Me.SetFlag.Name = "SetFlag"
        '
        'ResetFlag
        '
        resources.ApplyResources(Me.ResetFlag, "ResetFlag")
        Me.ResetFlag.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ResetFlag.Image = My.Resources.Resources.ResetFlag
        Me.ResetFlag.Name = "ResetFlag"
        '
        'ToggleFlag
        '
        resources.ApplyResources(Me.ToggleFlag, "ToggleFlag")
        Me.ToggleFlag.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToggleFlag.Image = My.Resources.Resources.ToggleFlag
        Me.ToggleFlag.Name = "ToggleFlag"
        '
        'DriveFlag
        '
        resources.ApplyResources(Me.DriveFlag, "DriveFlag")
        Me.DriveFlag.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DriveFlag.Image = My.Resources.Resources.DriveFlag
        Me.DriveFlag.Margin = New System.Windows.Forms.Padding(0)
        Me.DriveFlag.Name = "DriveFlag"
        '
        'IncrementCounter
        '
        resources.ApplyResources(Me.IncrementCounter, "IncrementCounter")
        Me.IncrementCounter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IncrementCounter.Image = My.Resources.Resources.IncrementCounter
        Me.IncrementCounter.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.IncrementCounter.Name = "IncrementCounter"
        '
        'DecrementCounter
        '
        resources.ApplyResources(Me.DecrementCounter, "DecrementCounter")
        Me.DecrementCounter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DecrementCounter.Image = My.Resources.Resources.DecrementCounter
        Me.DecrementCounter.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.DecrementCounter.Name = "DecrementCounter"
        '
        'ResetCounter
        '
        resources.ApplyResources(Me.ResetCounter, "ResetCounter")
        Me.ResetCounter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ResetCounter.Image = My.Resources.Resources.ResetCounter
        Me.ResetCounter.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.ResetCounter.Name = "ResetCounter"
        '
        'Delay
        '
        resources.ApplyResources(Me.Delay, "Delay")
        Me.Delay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Delay.Image = My.Resources.Resources.Delay
        Me.Delay.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Delay.Name = "Delay"
        '
        'TriggerFunction
        '
        resources.ApplyResources(Me.TriggerFunction, "TriggerFunction")
        Me.TriggerFunction.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TriggerFunction.Image = My.Resources.Resources.TriggerFunction
        Me.TriggerFunction.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.TriggerFunction.Name = "TriggerFunction"
        '
        'ResetAlarm
        '
        resources.ApplyResources(Me.ResetAlarm, "ResetAlarm")
        Me.ResetAlarm.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ResetAlarm.Image = My.Resources.Resources.ResetAlarm
        Me.ResetAlarm.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.ResetAlarm.Name = "ResetAlarm"
        '
        'Out_Parameter
        '
        resources.ApplyResources(Me.Out_Parameter, "Out_Parameter")
        Me.Out_Parameter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Out_Parameter.Image = My.Resources.Resources.para
        Me.Out_Parameter.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Out_Parameter.Name = "Out_Parameter"
        '
        'Out_CycleTimer
        '
        resources.ApplyResources(Me.Out_CycleTimer, "Out_CycleTimer")
        Me.Out_CycleTimer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Out_CycleTimer.Image = My.Resources.Resources.zqtimer
        Me.Out_CycleTimer.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Out_CycleTimer.Name = "Out_CycleTimer"
        '
        'Out_CommRT
        '
        resources.ApplyResources(Me.Out_CommRT, "Out_CommRT")
        Me.Out_CommRT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Out_CommRT.Image = My.Resources.Resources.commt
        Me.Out_CommRT.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Out_CommRT.Name = "Out_CommRT"
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PLC_FlagTest, Me.PLC_Counter, Me.PLC_Timer, Me.PLC_Instrument, Me.PLC_Variable, Me.PLC_Time, Me.PLC_DayOfWeek, Me.PLC_DayOfMonth, Me.PLC_Week, Me.PLC_Month, Me.PLC_Year, Me.PLC_Button, Me.PLC_Parameter, Me.PLC_CycleTimer, Me.PLC_CommRT})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'PLC_FlagTest
        '
        resources.ApplyResources(Me.PLC_FlagTest, "PLC_FlagTest")
        Me.PLC_FlagTest.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_FlagTest.Image = My.Resources.Resources.flag
        Me.PLC_FlagTest.Name = "PLC_FlagTest"
        '
        'PLC_Counter
        '
        resources.ApplyResources(Me.PLC_Counter, "PLC_Counter")
        Me.PLC_Counter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_Counter.Image = My.Resources.Resources.Counter
        Me.PLC_Counter.Name = "PLC_Counter"
        '
        'PLC_Timer
        '
        resources.ApplyResources(Me.PLC_Timer, "PLC_Timer")
        Me.PLC_Timer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_Timer.Image = My.Resources.Resources.Timer
        Me.PLC_Timer.Name = "PLC_Timer"
        '
        'PLC_Instrument
        '
        resources.ApplyResources(Me.PLC_Instrument, "PLC_Instrument")
        Me.PLC_Instrument.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_Instrument.Image = My.Resources.Resources.Instrument
        Me.PLC_Instrument.Margin = New System.Windows.Forms.Padding(0)
        Me.PLC_Instrument.Name = "PLC_Instrument"
        '
        'PLC_Variable
        '
        resources.ApplyResources(Me.PLC_Variable, "PLC_Variable")
        Me.PLC_Variable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_Variable.Image = My.Resources.Resources.Variable
        Me.PLC_Variable.Name = "PLC_Variable"
        '
        'PLC_Time
        '
        resources.ApplyResources(Me.PLC_Time, "PLC_Time")
        Me.PLC_Time.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_Time.Image = My.Resources.Resources.Time
        Me.PLC_Time.Name = "PLC_Time"
        '
        'PLC_DayOfWeek
        '
        resources.ApplyResources(Me.PLC_DayOfWeek, "PLC_DayOfWeek")
        Me.PLC_DayOfWeek.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_DayOfWeek.Image = My.Resources.Resources.DayOfWeek
        Me.PLC_DayOfWeek.Name = "PLC_DayOfWeek"
        '
        'PLC_DayOfMonth
        '
        resources.ApplyResources(Me.PLC_DayOfMonth, "PLC_DayOfMonth")
        Me.PLC_DayOfMonth.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_DayOfMonth.Image = My.Resources.Resources.DayOfMonth
        Me.PLC_DayOfMonth.Name = "PLC_DayOfMonth"
        '
        'PLC_Week
        '
        resources.ApplyResources(Me.PLC_Week, "PLC_Week")
        Me.PLC_Week.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_Week.Image = My.Resources.Resources.WeekInMonth
        Me.PLC_Week.Name = "PLC_Week"
        '
        'PLC_Month
        '
        resources.ApplyResources(Me.PLC_Month, "PLC_Month")
        Me.PLC_Month.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_Month.Image = My.Resources.Resources.Month
        Me.PLC_Month.Name = "PLC_Month"
        '
        'PLC_Year
        '
        resources.ApplyResources(Me.PLC_Year, "PLC_Year")
        Me.PLC_Year.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_Year.Image = My.Resources.Resources.Year
        Me.PLC_Year.Name = "PLC_Year"
        '
        'PLC_Button
        '
        resources.ApplyResources(Me.PLC_Button, "PLC_Button")
        Me.PLC_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_Button.Image = My.Resources.Resources.Button
        Me.PLC_Button.Name = "PLC_Button"
        '
        'PLC_Parameter
        '
        resources.ApplyResources(Me.PLC_Parameter, "PLC_Parameter")
        Me.PLC_Parameter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_Parameter.Image = My.Resources.Resources.para
        Me.PLC_Parameter.Name = "PLC_Parameter"
        '
        'PLC_CycleTimer
        '
        resources.ApplyResources(Me.PLC_CycleTimer, "PLC_CycleTimer")
        Me.PLC_CycleTimer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_CycleTimer.Image = My.Resources.Resources.zqtimer
        Me.PLC_CycleTimer.Name = "PLC_CycleTimer"
        '
        'PLC_CommRT
        '
        resources.ApplyResources(Me.PLC_CommRT, "PLC_CommRT")
        Me.PLC_CommRT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PLC_CommRT.Image = My.Resources.Resources.commr
        Me.PLC_CommRT.Name = "PLC_CommRT"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Goldenrod
        Me.Label2.Name = "Label2"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Controls.Add(Me.btnAddPage)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Name = "Panel1"
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        '
        'TabPage1
        '
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnAddPage
        '
        resources.ApplyResources(Me.btnAddPage, "btnAddPage")
        Me.btnAddPage.Name = "btnAddPage"
        Me.btnAddPage.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.ToolStrip3)
        Me.Panel4.Controls.Add(Me.ToolStrip2)
        Me.Panel4.Controls.Add(Me.ToolStrip1)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Controls.Add(Me.FLPMain)
        Me.Panel3.Controls.Add(Me.PicLine)
        Me.Panel3.Name = "Panel3"
        '
        'PicLine
        '
        Me.PicLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PicLine.Image = My.Resources.Resources.separate
        resources.ApplyResources(Me.PicLine, "PicLine")
        Me.PicLine.Name = "PicLine"
        Me.PicLine.TabStop = False
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Name = "ListBox1"
        '
        'ListBox2
        '
        resources.ApplyResources(Me.ListBox2, "ListBox2")
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Name = "ListBox2"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.ListBox1)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.ListBox2)
        Me.Panel2.Name = "Panel2"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmRename, Me.tsmSave, Me.tsmClear, Me.tsmDelete, Me.ToolStripSeparator3, Me.tsmInsert, Me.tsmMoveLeft, Me.tsmMoveRight})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'tsmRename
        '
        Me.tsmRename.Name = "tsmRename"
        resources.ApplyResources(Me.tsmRename, "tsmRename")
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        resources.ApplyResources(Me.tsmSave, "tsmSave")
        '
        'tsmClear
        '
        Me.tsmClear.Name = "tsmClear"
        resources.ApplyResources(Me.tsmClear, "tsmClear")
        '
        'tsmDelete
        '
        Me.tsmDelete.Image = My.Resources.Resources.delete_red
        Me.tsmDelete.Name = "tsmDelete"
        resources.ApplyResources(Me.tsmDelete, "tsmDelete")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'tsmInsert
        '
        Me.tsmInsert.Name = "tsmInsert"
        resources.ApplyResources(Me.tsmInsert, "tsmInsert")
        '
        'tsmMoveLeft
        '
        Me.tsmMoveLeft.Image = My.Resources.Resources.leftmove
        Me.tsmMoveLeft.Name = "tsmMoveLeft"
        resources.ApplyResources(Me.tsmMoveLeft, "tsmMoveLeft")
        '
        'tsmMoveRight
        '
        Me.tsmMoveRight.Image = My.Resources.Resources.rightmove
        Me.tsmMoveRight.Name = "tsmMoveRight"
        resources.ApplyResources(Me.tsmMoveRight, "tsmMoveRight")
        '
        'TSBDebug
        '
        Me.TSBDebug.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.TSBDebug, "TSBDebug")
        Me.TSBDebug.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBDebug.Image = My.Resources.Resources.ts
        Me.TSBDebug.Name = "TSBDebug"
        '
        'Frm_PLC
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.KeyPreview = True
        Me.Name = "Frm_PLC"
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PicLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSBOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBSearch As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PLC_NewLabel As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_NewVariable As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSBTimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBCounter As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBFun As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSB_CycleTimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSB_CommRT As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSB_CustomDis As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents SetFlag As System.Windows.Forms.ToolStripButton
    Friend WithEvents ResetFlag As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToggleFlag As System.Windows.Forms.ToolStripButton
    Friend WithEvents DriveFlag As System.Windows.Forms.ToolStripButton
    Friend WithEvents IncrementCounter As System.Windows.Forms.ToolStripButton
    Friend WithEvents DecrementCounter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ResetCounter As System.Windows.Forms.ToolStripButton
    Friend WithEvents Delay As System.Windows.Forms.ToolStripButton
    Friend WithEvents TriggerFunction As System.Windows.Forms.ToolStripButton
    Friend WithEvents ResetAlarm As System.Windows.Forms.ToolStripButton
    Friend WithEvents Out_Parameter As System.Windows.Forms.ToolStripButton
    Friend WithEvents Out_CycleTimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents Out_CommRT As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents PLC_FlagTest As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_Counter As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_Timer As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_Instrument As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_Time As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_DayOfWeek As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_DayOfMonth As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_Week As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_Month As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_Year As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_Button As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_Parameter As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_CycleTimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents PLC_CommRT As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnAddPage As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PicLine As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
