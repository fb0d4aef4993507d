Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HPM6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HPM6PPUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.另存为ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开PLCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.仅保存PLCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.连接EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.端口UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.波特率ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BitsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BitsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.停止位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.是否加密通讯ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.不加密ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.加密ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.读取配置RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.写入配置WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.比较ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.选项TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.语言ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.简体中文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.英文EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.繁体中文ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.操作权限ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.系统工具TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.HPM6ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HPM6PPUToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TLSBtn_ReadConfig = New System.Windows.Forms.ToolStripButton()
        Me.TLSBtn_WriteConfig = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ComboBoxMain = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ComboBoxShow = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.IpAddr1 = New UserControl.IpAddr()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar2 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TLSBtnCancel = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.TmrAlarm = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.连接EToolStripMenuItem, Me.选项TToolStripMenuItem, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1000, 25)
        Me.MenuStrip.TabIndex = 0
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.另存为ToolStripMenuItem, Me.打开PLCToolStripMenuItem, Me.仅保存PLCToolStripMenuItem, Me.打印PToolStripMenuItem, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Text = "文件(&F)"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HPM6ToolStripMenuItem, Me.HPM6PPUToolStripMenuItem})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Text = "新建(&N)"
        '
        'HPM6ToolStripMenuItem
        '
        Me.HPM6ToolStripMenuItem.Name = "HPM6ToolStripMenuItem"
        Me.HPM6ToolStripMenuItem.Text = "HPM6"
        '
        'HPM6PPUToolStripMenuItem
        '
        Me.HPM6PPUToolStripMenuItem.Name = "HPM6PPUToolStripMenuItem"
        Me.HPM6PPUToolStripMenuItem.Text = "HPM6-PPU"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Text = "打开(&O)"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Text = "保存(&S)"
        '
        '另存为ToolStripMenuItem
        '
        Me.另存为ToolStripMenuItem.Name = "另存为ToolStripMenuItem"
        Me.另存为ToolStripMenuItem.Text = "另存为(&A)"
        '
        '打开PLCToolStripMenuItem
        '
        Me.打开PLCToolStripMenuItem.Name = "打开PLCToolStripMenuItem"
        Me.打开PLCToolStripMenuItem.Text = "打开PLC"
        '
        '仅保存PLCToolStripMenuItem
        '
        Me.仅保存PLCToolStripMenuItem.Name = "仅保存PLCToolStripMenuItem"
        Me.仅保存PLCToolStripMenuItem.Text = "仅保存PLC"
        '
        '打印PToolStripMenuItem
        '
        Me.打印PToolStripMenuItem.Name = "打印PToolStripMenuItem"
        Me.打印PToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.打印PToolStripMenuItem.Text = "打印(&P)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "退出(&X)"
        '
        '连接EToolStripMenuItem
        '
        Me.连接EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.端口UToolStripMenuItem, Me.波特率ToolStripMenuItem, Me.停止位ToolStripMenuItem, Me.是否加密通讯ToolStripMenuItem, Me.toolStripSeparator13, Me.读取配置RToolStripMenuItem, Me.写入配置WToolStripMenuItem, Me.比较ToolStripMenuItem})
        Me.连接EToolStripMenuItem.Name = "连接EToolStripMenuItem"
        Me.连接EToolStripMenuItem.Text = "连接(&E)"
        '
        '端口UToolStripMenuItem
        '
        Me.端口UToolStripMenuItem.Name = "端口UToolStripMenuItem"
        Me.端口UToolStripMenuItem.Text = "端口(&U)"
        '
        '波特率ToolStripMenuItem
        '
        Me.波特率ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.BitsToolStripMenuItem, Me.BitsToolStripMenuItem1, Me.BitsToolStripMenuItem2})
        Me.波特率ToolStripMenuItem.Name = "波特率ToolStripMenuItem"
        Me.波特率ToolStripMenuItem.Text = "波特率"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "9600"
        '
        'BitsToolStripMenuItem
        '
        Me.BitsToolStripMenuItem.Name = "BitsToolStripMenuItem"
        Me.BitsToolStripMenuItem.Text = "19200"
        '
        'BitsToolStripMenuItem1
        '
        Me.BitsToolStripMenuItem1.Name = "BitsToolStripMenuItem1"
        Me.BitsToolStripMenuItem1.Text = "38400"
        '
        'BitsToolStripMenuItem2
        '
        Me.BitsToolStripMenuItem2.Name = "BitsToolStripMenuItem2"
        Me.BitsToolStripMenuItem2.Text = "57600"
        '
        '停止位ToolStripMenuItem
        '
        Me.停止位ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.停止位ToolStripMenuItem.Name = "停止位ToolStripMenuItem"
        Me.停止位ToolStripMenuItem.Text = "停止位"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "1"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "2"
        '
        '是否加密通讯ToolStripMenuItem
        '
        Me.是否加密通讯ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.不加密ToolStripMenuItem, Me.加密ToolStripMenuItem})
        Me.是否加密通讯ToolStripMenuItem.Name = "是否加密通讯ToolStripMenuItem"
        Me.是否加密通讯ToolStripMenuItem.Text = "是否加密通讯"
        '
        '不加密ToolStripMenuItem
        '
        Me.不加密ToolStripMenuItem.Name = "不加密ToolStripMenuItem"
        Me.不加密ToolStripMenuItem.Text = "不加密"
        '
        '加密ToolStripMenuItem
        '
        Me.加密ToolStripMenuItem.Name = "加密ToolStripMenuItem"
        Me.加密ToolStripMenuItem.Text = "加密"
        '
        'toolStripSeparator13
        '
        Me.toolStripSeparator13.Name = "toolStripSeparator13"
        '
        '读取配置RToolStripMenuItem
        '
        Me.读取配置RToolStripMenuItem.Name = "读取配置RToolStripMenuItem"
        Me.读取配置RToolStripMenuItem.Text = "读取配置(&R)"
        '
        '写入配置WToolStripMenuItem
        '
        Me.写入配置WToolStripMenuItem.Name = "写入配置WToolStripMenuItem"
        Me.写入配置WToolStripMenuItem.Text = "写入配置(&W)"
        '
        '比较ToolStripMenuItem
        '
        Me.比较ToolStripMenuItem.Name = "比较ToolStripMenuItem"
        Me.比较ToolStripMenuItem.Visible = False
        Me.比较ToolStripMenuItem.Text = "比较"
        '
        '选项TToolStripMenuItem
        '
        Me.选项TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.语言ToolStripMenuItem1, Me.操作权限ToolStripMenuItem, Me.系统工具TToolStripMenuItem})
        Me.选项TToolStripMenuItem.Name = "选项TToolStripMenuItem"
        Me.选项TToolStripMenuItem.Text = "选项(&T)"
        '
        '语言ToolStripMenuItem1
        '
        Me.语言ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.简体中文ToolStripMenuItem, Me.英文EnglishToolStripMenuItem, Me.繁体中文ToolStripMenuItem1})
        Me.语言ToolStripMenuItem1.Name = "语言ToolStripMenuItem1"
        Me.语言ToolStripMenuItem1.Text = "语言"
        '
        '简体中文ToolStripMenuItem
        '
        Me.简体中文ToolStripMenuItem.Name = "简体中文ToolStripMenuItem"
        Me.简体中文ToolStripMenuItem.Text = "简体中文"
        '
        '英文EnglishToolStripMenuItem
        '
        Me.英文EnglishToolStripMenuItem.Name = "英文EnglishToolStripMenuItem"
        Me.英文EnglishToolStripMenuItem.Text = "英文(English)"
        '
        '繁体中文ToolStripMenuItem1
        '
        Me.繁体中文ToolStripMenuItem1.Name = "繁体中文ToolStripMenuItem1"
        Me.繁体中文ToolStripMenuItem1.Text = "繁体中文"
        '
        '操作权限ToolStripMenuItem
        '
        Me.操作权限ToolStripMenuItem.Name = "操作权限ToolStripMenuItem"
        Me.操作权限ToolStripMenuItem.Text = "操作权限"
        '
        '系统工具TToolStripMenuItem
        '
        Me.系统工具TToolStripMenuItem.Name = "系统工具TToolStripMenuItem"
        Me.系统工具TToolStripMenuItem.Text = "系统工具(&T)"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Text = "帮助(&H)"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "关于(&A)..."
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton2, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripSeparator1, Me.TLSBtn_ReadConfig, Me.TLSBtn_WriteConfig, Me.ToolStripLabel3, Me.ToolStripTextBox3, Me.ToolStripLabel5, Me.ToolStripSplitButton1, Me.ToolStripButton7, Me.ToolStripLabel1, Me.ComboBoxMain, Me.ToolStripLabel2, Me.ComboBoxShow, Me.ToolStripLabel6, New System.Windows.Forms.ToolStripControlHost(Me.IpAddr1), Me.ToolStripLabel4, Me.ToolStripTextBox4})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1000, 27)
        Me.ToolStrip.TabIndex = 1
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HPM6ToolStripMenuItem1, Me.HPM6PPUToolStripMenuItem1})
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton2.Text = "新建"
        '
        'HPM6ToolStripMenuItem1
        '
        Me.HPM6ToolStripMenuItem1.Name = "HPM6ToolStripMenuItem1"
        Me.HPM6ToolStripMenuItem1.Text = "HPM6"
        '
        'HPM6PPUToolStripMenuItem1
        '
        Me.HPM6PPUToolStripMenuItem1.Name = "HPM6PPUToolStripMenuItem1"
        Me.HPM6PPUToolStripMenuItem1.Text = "HPM6-PPU"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.OpenToolStripButton.Text = "打开"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SaveToolStripButton.Text = "保存"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'TLSBtn_ReadConfig
        '
        Me.TLSBtn_ReadConfig.Name = "TLSBtn_ReadConfig"
        Me.TLSBtn_ReadConfig.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TLSBtn_ReadConfig.Text = "读取配置"
        '
        'TLSBtn_WriteConfig
        '
        Me.TLSBtn_WriteConfig.Name = "TLSBtn_WriteConfig"
        Me.TLSBtn_WriteConfig.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TLSBtn_WriteConfig.Text = "写入配置"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = "端口:"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(90, 27)
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Text = "波特率:"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripSplitButton1.Items.AddRange(New Object() {"9600", "19200", "38400", "57600"})
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(70, 27)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Text = "连接"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "主机:"
        '
        'ComboBoxMain
        '
        Me.ComboBoxMain.Name = "ComboBoxMain"
        Me.ComboBoxMain.Size = New System.Drawing.Size(110, 27)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "显示器:"
        '
        'ComboBoxShow
        '
        Me.ComboBoxShow.Name = "ComboBoxShow"
        Me.ComboBoxShow.Size = New System.Drawing.Size(110, 27)
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Text = "IP:"
        '
        'IpAddr1
        '
        Me.IpAddr1.Name = "IpAddr1"
        Me.IpAddr1.Size = New System.Drawing.Size(130, 22)
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Visible = False
        Me.ToolStripLabel4.Text = "配置文件："
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.ReadOnly = True
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(250, 27)
        Me.ToolStripTextBox4.Visible = False
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel4, Me.ToolStripProgressBar2, Me.ToolStripStatusLabel5, Me.TLSBtnCancel, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel7})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 678)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1000, 22)
        Me.StatusStrip.TabIndex = 2
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "连接方式:"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(150, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        '
        'ToolStripProgressBar2
        '
        Me.ToolStripProgressBar2.Name = "ToolStripProgressBar2"
        Me.ToolStripProgressBar2.Size = New System.Drawing.Size(100, 16)
        Me.ToolStripProgressBar2.Visible = False
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        '
        'TLSBtnCancel
        '
        Me.TLSBtnCancel.Name = "TLSBtnCancel"
        Me.TLSBtnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TLSBtnCancel.Visible = False
        Me.TLSBtnCancel.Text = "取消"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Spring = True
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Location = New System.Drawing.Point(0, 52)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(220, 626)
        Me.TreeView1.TabIndex = 3
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(220, 52)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(5, 626)
        Me.Splitter1.TabIndex = 4
        Me.Splitter1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(225, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(775, 26)
        Me.Panel1.TabIndex = 5
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 26)
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font(System.Drawing.SystemFonts.DefaultFont, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(16, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(759, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TmrMain
        '
        Me.TmrMain.Interval = 100
        '
        'TmrAlarm
        '
        Me.TmrAlarm.Interval = 500
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 600)
        Me.IsMdiContainer = True
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HGM9X00"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents 连接EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 端口UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 读取配置RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 写入配置WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选项TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TmrMain As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 操作权限ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 另存为ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TLSBtn_ReadConfig As System.Windows.Forms.ToolStripButton
    Friend WithEvents TLSBtn_WriteConfig As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents 打印PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 系统工具TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 语言ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 简体中文ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英文EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 繁体中文ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
