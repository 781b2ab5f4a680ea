Imports System.ComponentModel

Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ALC404ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.另存为ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打印PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.连接EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.端口UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BRToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.读取配置RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.写入配置WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.选项TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.模块MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ALC404ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.语言ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.中文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.英文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.操作权限ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.语言LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.中文ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.英文ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.在线更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label_name_toolBox = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button_retract = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button_toolBox = New System.Windows.Forms.Button
        Me.Splitter2 = New System.Windows.Forms.Splitter
        Me.TmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.Label_windowTitle = New System.Windows.Forms.Label
        Me.Button_cancel = New System.Windows.Forms.Button
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.ToolStripSplitButton_new = New System.Windows.Forms.ToolStripSplitButton
        Me.ALC404ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton_openFile = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_saveFile = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_readConfig = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_writeConfig = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel_moduleAddress = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox_moduleAddress = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel_port = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSplitButton_port = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButton_refreshPort = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel_name_configFile = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox_configFileAddress = New System.Windows.Forms.ToolStripTextBox
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel_name_commuStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel_alarm = New System.Windows.Forms.ToolStripStatusLabel
        Me.TmrAlarm = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        resources.ApplyResources(Me.MenuStrip, "MenuStrip")
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.连接EToolStripMenuItem, Me.选项TToolStripMenuItem, Me.语言LToolStripMenuItem, Me.HelpMenu})
        Me.MenuStrip.Name = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.另存为ToolStripMenuItem, Me.打印PToolStripMenuItem, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        resources.ApplyResources(Me.FileMenu, "FileMenu")
        Me.FileMenu.Name = "FileMenu"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ALC404ToolStripMenuItem2})
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        '
        'ALC404ToolStripMenuItem2
        '
        Me.ALC404ToolStripMenuItem2.Name = "ALC404ToolStripMenuItem2"
        resources.ApplyResources(Me.ALC404ToolStripMenuItem2, "ALC404ToolStripMenuItem2")
        '
        'OpenToolStripMenuItem
        '
        resources.ApplyResources(Me.OpenToolStripMenuItem, "OpenToolStripMenuItem")
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        '
        'SaveToolStripMenuItem
        '
        resources.ApplyResources(Me.SaveToolStripMenuItem, "SaveToolStripMenuItem")
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        '
        '另存为ToolStripMenuItem
        '
        Me.另存为ToolStripMenuItem.Name = "另存为ToolStripMenuItem"
        resources.ApplyResources(Me.另存为ToolStripMenuItem, "另存为ToolStripMenuItem")
        '
        '打印PToolStripMenuItem
        '
        Me.打印PToolStripMenuItem.Name = "打印PToolStripMenuItem"
        resources.ApplyResources(Me.打印PToolStripMenuItem, "打印PToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        '连接EToolStripMenuItem
        '
        Me.连接EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.端口UToolStripMenuItem, Me.BRToolStripMenuItem1, Me.toolStripSeparator13, Me.读取配置RToolStripMenuItem, Me.写入配置WToolStripMenuItem})
        Me.连接EToolStripMenuItem.Name = "连接EToolStripMenuItem"
        resources.ApplyResources(Me.连接EToolStripMenuItem, "连接EToolStripMenuItem")
        '
        '端口UToolStripMenuItem
        '
        Me.端口UToolStripMenuItem.Name = "端口UToolStripMenuItem"
        resources.ApplyResources(Me.端口UToolStripMenuItem, "端口UToolStripMenuItem")
        '
        'BRToolStripMenuItem1
        '
        Me.BRToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5})
        Me.BRToolStripMenuItem1.Name = "BRToolStripMenuItem1"
        resources.ApplyResources(Me.BRToolStripMenuItem1, "BRToolStripMenuItem1")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Checked = True
        Me.ToolStripMenuItem3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'toolStripSeparator13
        '
        Me.toolStripSeparator13.Name = "toolStripSeparator13"
        resources.ApplyResources(Me.toolStripSeparator13, "toolStripSeparator13")
        '
        '读取配置RToolStripMenuItem
        '
        resources.ApplyResources(Me.读取配置RToolStripMenuItem, "读取配置RToolStripMenuItem")
        Me.读取配置RToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.读取配置RToolStripMenuItem.Name = "读取配置RToolStripMenuItem"
        '
        '写入配置WToolStripMenuItem
        '
        resources.ApplyResources(Me.写入配置WToolStripMenuItem, "写入配置WToolStripMenuItem")
        Me.写入配置WToolStripMenuItem.Name = "写入配置WToolStripMenuItem"
        '
        '选项TToolStripMenuItem
        '
        Me.选项TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.模块MToolStripMenuItem, Me.语言ToolStripMenuItem, Me.操作权限ToolStripMenuItem})
        Me.选项TToolStripMenuItem.Name = "选项TToolStripMenuItem"
        resources.ApplyResources(Me.选项TToolStripMenuItem, "选项TToolStripMenuItem")
        '
        '模块MToolStripMenuItem
        '
        Me.模块MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ALC404ToolStripMenuItem})
        resources.ApplyResources(Me.模块MToolStripMenuItem, "模块MToolStripMenuItem")
        Me.模块MToolStripMenuItem.Name = "模块MToolStripMenuItem"
        '
        'ALC404ToolStripMenuItem
        '
        Me.ALC404ToolStripMenuItem.Name = "ALC404ToolStripMenuItem"
        resources.ApplyResources(Me.ALC404ToolStripMenuItem, "ALC404ToolStripMenuItem")
        '
        '语言ToolStripMenuItem
        '
        Me.语言ToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.语言ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.中文ToolStripMenuItem, Me.英文ToolStripMenuItem})
        Me.语言ToolStripMenuItem.Image = My.Resources.Resources.Language
        Me.语言ToolStripMenuItem.Name = "语言ToolStripMenuItem"
        resources.ApplyResources(Me.语言ToolStripMenuItem, "语言ToolStripMenuItem")
        '
        '中文ToolStripMenuItem
        '
        Me.中文ToolStripMenuItem.Checked = True
        Me.中文ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.中文ToolStripMenuItem.Name = "中文ToolStripMenuItem"
        resources.ApplyResources(Me.中文ToolStripMenuItem, "中文ToolStripMenuItem")
        '
        '英文ToolStripMenuItem
        '
        Me.英文ToolStripMenuItem.Name = "英文ToolStripMenuItem"
        resources.ApplyResources(Me.英文ToolStripMenuItem, "英文ToolStripMenuItem")
        '
        '操作权限ToolStripMenuItem
        '
        Me.操作权限ToolStripMenuItem.Name = "操作权限ToolStripMenuItem"
        resources.ApplyResources(Me.操作权限ToolStripMenuItem, "操作权限ToolStripMenuItem")
        '
        '语言LToolStripMenuItem
        '
        Me.语言LToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.中文ToolStripMenuItem1, Me.英文ToolStripMenuItem1})
        Me.语言LToolStripMenuItem.Name = "语言LToolStripMenuItem"
        resources.ApplyResources(Me.语言LToolStripMenuItem, "语言LToolStripMenuItem")
        '
        '中文ToolStripMenuItem1
        '
        Me.中文ToolStripMenuItem1.Checked = True
        Me.中文ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.中文ToolStripMenuItem1.Name = "中文ToolStripMenuItem1"
        resources.ApplyResources(Me.中文ToolStripMenuItem1, "中文ToolStripMenuItem1")
        '
        '英文ToolStripMenuItem1
        '
        Me.英文ToolStripMenuItem1.Name = "英文ToolStripMenuItem1"
        resources.ApplyResources(Me.英文ToolStripMenuItem1, "英文ToolStripMenuItem1")
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ToolStripSeparator8, Me.在线更新ToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        resources.ApplyResources(Me.HelpMenu, "HelpMenu")
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Image = My.Resources.Resources.Help
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        resources.ApplyResources(Me.ContentsToolStripMenuItem, "ContentsToolStripMenuItem")
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        '在线更新ToolStripMenuItem
        '
        Me.在线更新ToolStripMenuItem.Name = "在线更新ToolStripMenuItem"
        resources.ApplyResources(Me.在线更新ToolStripMenuItem, "在线更新ToolStripMenuItem")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TreeView1)
        Me.Panel3.Controls.Add(Me.Panel4)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.TreeView1, "TreeView1")
        Me.TreeView1.HideSelection = False
        Me.TreeView1.ItemHeight = 20
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("TreeView1.Nodes"), System.Windows.Forms.TreeNode), CType(resources.GetObject("TreeView1.Nodes1"), System.Windows.Forms.TreeNode), CType(resources.GetObject("TreeView1.Nodes2"), System.Windows.Forms.TreeNode)})
        Me.TreeView1.ShowNodeToolTips = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel4.Controls.Add(Me.Label_name_toolBox)
        Me.Panel4.Controls.Add(Me.Panel5)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'Label_name_toolBox
        '
        resources.ApplyResources(Me.Label_name_toolBox, "Label_name_toolBox")
        Me.Label_name_toolBox.Name = "Label_name_toolBox"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Panel6)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Button_retract)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'Button_retract
        '
        Me.Button_retract.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Button_retract, "Button_retract")
        Me.Button_retract.Name = "Button_retract"
        Me.Button_retract.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel2.Controls.Add(Me.Button_toolBox)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'Button_toolBox
        '
        Me.Button_toolBox.Image = My.Resources.Resources.C_tools
        resources.ApplyResources(Me.Button_toolBox, "Button_toolBox")
        Me.Button_toolBox.Name = "Button_toolBox"
        Me.Button_toolBox.UseVisualStyleBackColor = True
        '
        'Splitter2
        '
        Me.Splitter2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        resources.ApplyResources(Me.Splitter2, "Splitter2")
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.TabStop = False
        '
        'TmrMain
        '
        Me.TmrMain.Interval = 5
        '
        'Label_windowTitle
        '
        Me.Label_windowTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        resources.ApplyResources(Me.Label_windowTitle, "Label_windowTitle")
        Me.Label_windowTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_windowTitle.Name = "Label_windowTitle"
        '
        'Button_cancel
        '
        resources.ApplyResources(Me.Button_cancel, "Button_cancel")
        Me.Button_cancel.Name = "Button_cancel"
        Me.Button_cancel.UseVisualStyleBackColor = True
        '
        'ToolStrip
        '
        resources.ApplyResources(Me.ToolStrip, "ToolStrip")
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton_new, Me.ToolStripButton_openFile, Me.ToolStripButton_saveFile, Me.ToolStripSeparator1, Me.ToolStripButton_readConfig, Me.ToolStripButton_writeConfig, Me.ToolStripLabel_moduleAddress, Me.ToolStripTextBox_moduleAddress, Me.ToolStripLabel_port, Me.ToolStripSplitButton_port, Me.ToolStripButton_refreshPort, Me.ToolStripLabel_name_configFile, Me.ToolStripTextBox_configFileAddress})
        Me.ToolStrip.Name = "ToolStrip"
        '
        'ToolStripSplitButton_new
        '
        Me.ToolStripSplitButton_new.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripSplitButton_new.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton_new.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ALC404ToolStripMenuItem1})
        Me.ToolStripSplitButton_new.Image = My.Resources.Resources.NEW0
        resources.ApplyResources(Me.ToolStripSplitButton_new, "ToolStripSplitButton_new")
        Me.ToolStripSplitButton_new.Name = "ToolStripSplitButton_new"
        '
        'ALC404ToolStripMenuItem1
        '
        Me.ALC404ToolStripMenuItem1.Name = "ALC404ToolStripMenuItem1"
        resources.ApplyResources(Me.ALC404ToolStripMenuItem1, "ALC404ToolStripMenuItem1")
        '
        'ToolStripButton_openFile
        '
        Me.ToolStripButton_openFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton_openFile, "ToolStripButton_openFile")
        Me.ToolStripButton_openFile.Name = "ToolStripButton_openFile"
        '
        'ToolStripButton_saveFile
        '
        Me.ToolStripButton_saveFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_saveFile.Image = My.Resources.Resources.保存
        resources.ApplyResources(Me.ToolStripButton_saveFile, "ToolStripButton_saveFile")
        Me.ToolStripButton_saveFile.Name = "ToolStripButton_saveFile"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripButton_readConfig
        '
        Me.ToolStripButton_readConfig.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton_readConfig.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton_readConfig, "ToolStripButton_readConfig")
        Me.ToolStripButton_readConfig.Name = "ToolStripButton_readConfig"
        '
        'ToolStripButton_writeConfig
        '
        Me.ToolStripButton_writeConfig.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton_writeConfig.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton_writeConfig, "ToolStripButton_writeConfig")
        Me.ToolStripButton_writeConfig.Name = "ToolStripButton_writeConfig"
        '
        'ToolStripLabel_moduleAddress
        '
        Me.ToolStripLabel_moduleAddress.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.ToolStripLabel_moduleAddress, "ToolStripLabel_moduleAddress")
        Me.ToolStripLabel_moduleAddress.Name = "ToolStripLabel_moduleAddress"
        '
        'ToolStripTextBox_moduleAddress
        '
        resources.ApplyResources(Me.ToolStripTextBox_moduleAddress, "ToolStripTextBox_moduleAddress")
        Me.ToolStripTextBox_moduleAddress.ForeColor = System.Drawing.Color.Red
        Me.ToolStripTextBox_moduleAddress.Name = "ToolStripTextBox_moduleAddress"
        '
        'ToolStripLabel_port
        '
        resources.ApplyResources(Me.ToolStripLabel_port, "ToolStripLabel_port")
        Me.ToolStripLabel_port.Name = "ToolStripLabel_port"
        '
        'ToolStripSplitButton_port
        '
        Me.ToolStripSplitButton_port.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ToolStripSplitButton_port, "ToolStripSplitButton_port")
        Me.ToolStripSplitButton_port.Name = "ToolStripSplitButton_port"
        '
        'ToolStripButton_refreshPort
        '
        Me.ToolStripButton_refreshPort.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton_refreshPort, "ToolStripButton_refreshPort")
        Me.ToolStripButton_refreshPort.Name = "ToolStripButton_refreshPort"
        '
        'ToolStripLabel_name_configFile
        '
        resources.ApplyResources(Me.ToolStripLabel_name_configFile, "ToolStripLabel_name_configFile")
        Me.ToolStripLabel_name_configFile.Name = "ToolStripLabel_name_configFile"
        '
        'ToolStripTextBox_configFileAddress
        '
        Me.ToolStripTextBox_configFileAddress.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.ToolStripTextBox_configFileAddress, "ToolStripTextBox_configFileAddress")
        Me.ToolStripTextBox_configFileAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripTextBox_configFileAddress.Name = "ToolStripTextBox_configFileAddress"
        Me.ToolStripTextBox_configFileAddress.ReadOnly = True
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel_name_commuStatus, Me.ToolStripStatusLabel2, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel_alarm})
        resources.ApplyResources(Me.StatusStrip, "StatusStrip")
        Me.StatusStrip.Name = "StatusStrip"
        '
        'ToolStripStatusLabel_name_commuStatus
        '
        resources.ApplyResources(Me.ToolStripStatusLabel_name_commuStatus, "ToolStripStatusLabel_name_commuStatus")
        Me.ToolStripStatusLabel_name_commuStatus.Name = "ToolStripStatusLabel_name_commuStatus"
        '
        'ToolStripStatusLabel2
        '
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        Me.ToolStripStatusLabel2.Image = My.Resources.Resources.通讯故障
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        '
        'ToolStripProgressBar1
        '
        resources.ApplyResources(Me.ToolStripProgressBar1, "ToolStripProgressBar1")
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        '
        'ToolStripStatusLabel5
        '
        resources.ApplyResources(Me.ToolStripStatusLabel5, "ToolStripStatusLabel5")
        Me.ToolStripStatusLabel5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        '
        'ToolStripStatusLabel_alarm
        '
        Me.ToolStripStatusLabel_alarm.ActiveLinkColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripStatusLabel_alarm.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.ToolStripStatusLabel_alarm, "ToolStripStatusLabel_alarm")
        Me.ToolStripStatusLabel_alarm.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel_alarm.Name = "ToolStripStatusLabel_alarm"
        '
        'TmrAlarm
        '
        Me.TmrAlarm.Enabled = True
        Me.TmrAlarm.Interval = 600
        '
        'FrmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Button_cancel)
        Me.Controls.Add(Me.Label_windowTitle)
        Me.Controls.Add(Me.Splitter2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "FrmMain"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
End Class
