<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Engine_Speed
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Engine_Speed))
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.GroupBox_overShoot = New System.Windows.Forms.GroupBox()
        Me.Panel_overShoot = New System.Windows.Forms.Panel()
        Me.NumericUpDown_overShootDelay = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_overShootDelay = New System.Windows.Forms.TrackBar()
        Me.Label_value_overShootDelay = New System.Windows.Forms.Label()
        Me.Label_unit_overShootDelay = New System.Windows.Forms.Label()
        Me.Label_range_overShootDelay = New System.Windows.Forms.Label()
        Me.Label_name_overShootDelay = New System.Windows.Forms.Label()
        Me.Label_value_overShoot = New System.Windows.Forms.Label()
        Me.Label_unit_overShoot = New System.Windows.Forms.Label()
        Me.NumericUpDown_overShoot = New System.Windows.Forms.NumericUpDown()
        Me.Label_note_overShoot = New System.Windows.Forms.Label()
        Me.Label_name_overShoot = New System.Windows.Forms.Label()
        Me.GroupBox_lostSpeed = New System.Windows.Forms.GroupBox()
        Me.Label_range_lostSpeedDelay = New System.Windows.Forms.Label()
        Me.ComboBox_lostSpeed = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_lostSpeedDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label_name_lostSpeedDelay = New System.Windows.Forms.Label()
        Me.Label_name_lostSpeed = New System.Windows.Forms.Label()
        Me.Label_value_lostSpeedDelay = New System.Windows.Forms.Label()
        Me.TrackBar_lostSpeedDelay = New System.Windows.Forms.TrackBar()
        Me.Label_unit_lostSpeedDelay = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_OS_Shutdown = New System.Windows.Forms.CheckBox()
        Me.Panel_OS_Shutdown = New System.Windows.Forms.Panel()
        Me.Label_range_OS_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_range_OS_Shutdown = New System.Windows.Forms.Label()
        Me.NumericUpDown_OS_ShutdownDelay = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_OS_Shutdown = New System.Windows.Forms.NumericUpDown()
        Me.Label_value_OS_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_value_OS_Shutdown = New System.Windows.Forms.Label()
        Me.TrackBar_OS_ShutdownDelay = New System.Windows.Forms.TrackBar()
        Me.TrackBar_OS_Shutdown = New System.Windows.Forms.TrackBar()
        Me.Label_name_OS_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_name_OS_Shutdown = New System.Windows.Forms.Label()
        Me.Label_unit_OS_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_unit_OS_Shutdown = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_US_Shutdown = New System.Windows.Forms.CheckBox()
        Me.Panel_US_Shutdown = New System.Windows.Forms.Panel()
        Me.Label_range_US_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_range_US_Shutdown = New System.Windows.Forms.Label()
        Me.NumericUpDown_US_ShutdownDelay = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_US_Shutdown = New System.Windows.Forms.NumericUpDown()
        Me.Label_value_US_Shutdown = New System.Windows.Forms.Label()
        Me.Label_value_US_ShutdownDelay = New System.Windows.Forms.Label()
        Me.TrackBar_US_ShutdownDelay = New System.Windows.Forms.TrackBar()
        Me.TrackBar_US_Shutdown = New System.Windows.Forms.TrackBar()
        Me.Label_name_US_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_name_US_Shutdown = New System.Windows.Forms.Label()
        Me.Label_unit_US_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_unit_US_Shutdown = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel_OS_WarnDelay = New System.Windows.Forms.Panel()
        Me.NumericUpDown_OS_WarnDelay = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_OS_WarnDelay = New System.Windows.Forms.TrackBar()
        Me.Label_value_OS_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_unit_OS_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_range_OS_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_name_OS_WarnDelay = New System.Windows.Forms.Label()
        Me.CheckBox_OS_Warn = New System.Windows.Forms.CheckBox()
        Me.Panel_OS_Warn = New System.Windows.Forms.Panel()
        Me.Label_range_OS_WarnReturn = New System.Windows.Forms.Label()
        Me.Label_range_OS_Warn = New System.Windows.Forms.Label()
        Me.Label_value_OS_WarnReturn = New System.Windows.Forms.Label()
        Me.NumericUpDown_OS_WarnReturn = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_OS_Warn = New System.Windows.Forms.NumericUpDown()
        Me.Label_value_OS_Warn = New System.Windows.Forms.Label()
        Me.TrackBar_OS_WarnReturn = New System.Windows.Forms.TrackBar()
        Me.TrackBar_OS_Warn = New System.Windows.Forms.TrackBar()
        Me.Label_unit_OS_WarnReturn = New System.Windows.Forms.Label()
        Me.Label_name_OS_Warn = New System.Windows.Forms.Label()
        Me.Label_unit_OS_Warn = New System.Windows.Forms.Label()
        Me.Label_name_OS_WarnReturn = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_US_Warn = New System.Windows.Forms.CheckBox()
        Me.Panel_US_Warn = New System.Windows.Forms.Panel()
        Me.Panel_US_WarnDelay = New System.Windows.Forms.Panel()
        Me.NumericUpDown_US_WarnDelay = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_US_WarnDelay = New System.Windows.Forms.TrackBar()
        Me.Label_value_US_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_unit_US_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_range_US_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_name_US_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_range_US_Warn = New System.Windows.Forms.Label()
        Me.Label_range_US_WarnReturn = New System.Windows.Forms.Label()
        Me.Label_value_US_Warn = New System.Windows.Forms.Label()
        Me.Label_value_US_WarnReturn = New System.Windows.Forms.Label()
        Me.NumericUpDown_US_WarnReturn = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_US_Warn = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_US_WarnReturn = New System.Windows.Forms.TrackBar()
        Me.Label_name_US_Warn = New System.Windows.Forms.Label()
        Me.Label_name_US_WarnReturn = New System.Windows.Forms.Label()
        Me.TrackBar_US_Warn = New System.Windows.Forms.TrackBar()
        Me.Label_unit_US_WarnReturn = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel5.SuspendLayout()
        Me.GroupBox_overShoot.SuspendLayout()
        Me.Panel_overShoot.SuspendLayout()
        CType(Me.NumericUpDown_overShootDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_overShootDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_overShoot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_lostSpeed.SuspendLayout()
        CType(Me.NumericUpDown_lostSpeedDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lostSpeedDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.Panel_OS_Shutdown.SuspendLayout()
        CType(Me.NumericUpDown_OS_ShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_OS_Shutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OS_ShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OS_Shutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.Panel_US_Shutdown.SuspendLayout()
        CType(Me.NumericUpDown_US_ShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_US_Shutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_US_ShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_US_Shutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.Panel_OS_WarnDelay.SuspendLayout()
        CType(Me.NumericUpDown_OS_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OS_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_OS_Warn.SuspendLayout()
        CType(Me.NumericUpDown_OS_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_OS_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OS_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OS_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.Panel_US_Warn.SuspendLayout()
        Me.Panel_US_WarnDelay.SuspendLayout()
        CType(Me.NumericUpDown_US_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_US_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_US_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_US_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_US_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_US_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.GroupBox_overShoot)
        Me.Panel5.Controls.Add(Me.GroupBox_lostSpeed)
        Me.Panel5.Controls.Add(Me.GroupBox9)
        Me.Panel5.Controls.Add(Me.GroupBox10)
        Me.Panel5.Controls.Add(Me.GroupBox6)
        Me.Panel5.Controls.Add(Me.GroupBox7)
        Me.Panel5.Name = "Panel5"
        '
        'GroupBox_overShoot
        '
        Me.GroupBox_overShoot.Controls.Add(Me.Panel_overShoot)
        Me.GroupBox_overShoot.Controls.Add(Me.Label_value_overShoot)
        Me.GroupBox_overShoot.Controls.Add(Me.Label_unit_overShoot)
        Me.GroupBox_overShoot.Controls.Add(Me.NumericUpDown_overShoot)
        Me.GroupBox_overShoot.Controls.Add(Me.Label_note_overShoot)
        Me.GroupBox_overShoot.Controls.Add(Me.Label_name_overShoot)
        resources.ApplyResources(Me.GroupBox_overShoot, "GroupBox_overShoot")
        Me.GroupBox_overShoot.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_overShoot.Name = "GroupBox_overShoot"
        Me.GroupBox_overShoot.TabStop = False
        '
        'Panel_overShoot
        '
        Me.Panel_overShoot.Controls.Add(Me.NumericUpDown_overShootDelay)
        Me.Panel_overShoot.Controls.Add(Me.TrackBar_overShootDelay)
        Me.Panel_overShoot.Controls.Add(Me.Label_value_overShootDelay)
        Me.Panel_overShoot.Controls.Add(Me.Label_unit_overShootDelay)
        Me.Panel_overShoot.Controls.Add(Me.Label_range_overShootDelay)
        Me.Panel_overShoot.Controls.Add(Me.Label_name_overShootDelay)
        resources.ApplyResources(Me.Panel_overShoot, "Panel_overShoot")
        Me.Panel_overShoot.Name = "Panel_overShoot"
        '
        'NumericUpDown_overShootDelay
        '
        resources.ApplyResources(Me.NumericUpDown_overShootDelay, "NumericUpDown_overShootDelay")
        Me.NumericUpDown_overShootDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_overShootDelay.Name = "NumericUpDown_overShootDelay"
        '
        'TrackBar_overShootDelay
        '
        resources.ApplyResources(Me.TrackBar_overShootDelay, "TrackBar_overShootDelay")
        Me.TrackBar_overShootDelay.LargeChange = 1
        Me.TrackBar_overShootDelay.Maximum = 3600
        Me.TrackBar_overShootDelay.Name = "TrackBar_overShootDelay"
        Me.TrackBar_overShootDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_overShootDelay
        '
        resources.ApplyResources(Me.Label_value_overShootDelay, "Label_value_overShootDelay")
        Me.Label_value_overShootDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_overShootDelay.Name = "Label_value_overShootDelay"
        '
        'Label_unit_overShootDelay
        '
        resources.ApplyResources(Me.Label_unit_overShootDelay, "Label_unit_overShootDelay")
        Me.Label_unit_overShootDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_overShootDelay.Name = "Label_unit_overShootDelay"
        '
        'Label_range_overShootDelay
        '
        resources.ApplyResources(Me.Label_range_overShootDelay, "Label_range_overShootDelay")
        Me.Label_range_overShootDelay.Name = "Label_range_overShootDelay"
        '
        'Label_name_overShootDelay
        '
        resources.ApplyResources(Me.Label_name_overShootDelay, "Label_name_overShootDelay")
        Me.Label_name_overShootDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_overShootDelay.Name = "Label_name_overShootDelay"
        '
        'Label_value_overShoot
        '
        resources.ApplyResources(Me.Label_value_overShoot, "Label_value_overShoot")
        Me.Label_value_overShoot.ForeColor = System.Drawing.Color.Black
        Me.Label_value_overShoot.Name = "Label_value_overShoot"
        '
        'Label_unit_overShoot
        '
        resources.ApplyResources(Me.Label_unit_overShoot, "Label_unit_overShoot")
        Me.Label_unit_overShoot.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_overShoot.Name = "Label_unit_overShoot"
        '
        'NumericUpDown_overShoot
        '
        resources.ApplyResources(Me.NumericUpDown_overShoot, "NumericUpDown_overShoot")
        Me.NumericUpDown_overShoot.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_overShoot.Name = "NumericUpDown_overShoot"
        '
        'Label_note_overShoot
        '
        resources.ApplyResources(Me.Label_note_overShoot, "Label_note_overShoot")
        Me.Label_note_overShoot.ForeColor = System.Drawing.Color.Black
        Me.Label_note_overShoot.Name = "Label_note_overShoot"
        '
        'Label_name_overShoot
        '
        resources.ApplyResources(Me.Label_name_overShoot, "Label_name_overShoot")
        Me.Label_name_overShoot.ForeColor = System.Drawing.Color.Black
        Me.Label_name_overShoot.Name = "Label_name_overShoot"
        '
        'GroupBox_lostSpeed
        '
        Me.GroupBox_lostSpeed.Controls.Add(Me.Label_range_lostSpeedDelay)
        Me.GroupBox_lostSpeed.Controls.Add(Me.ComboBox_lostSpeed)
        Me.GroupBox_lostSpeed.Controls.Add(Me.NumericUpDown_lostSpeedDelay)
        Me.GroupBox_lostSpeed.Controls.Add(Me.Label_name_lostSpeedDelay)
        Me.GroupBox_lostSpeed.Controls.Add(Me.Label_name_lostSpeed)
        Me.GroupBox_lostSpeed.Controls.Add(Me.Label_value_lostSpeedDelay)
        Me.GroupBox_lostSpeed.Controls.Add(Me.TrackBar_lostSpeedDelay)
        Me.GroupBox_lostSpeed.Controls.Add(Me.Label_unit_lostSpeedDelay)
        resources.ApplyResources(Me.GroupBox_lostSpeed, "GroupBox_lostSpeed")
        Me.GroupBox_lostSpeed.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_lostSpeed.Name = "GroupBox_lostSpeed"
        Me.GroupBox_lostSpeed.TabStop = False
        '
        'Label_range_lostSpeedDelay
        '
        resources.ApplyResources(Me.Label_range_lostSpeedDelay, "Label_range_lostSpeedDelay")
        Me.Label_range_lostSpeedDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lostSpeedDelay.Name = "Label_range_lostSpeedDelay"
        '
        'ComboBox_lostSpeed
        '
        Me.ComboBox_lostSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_lostSpeed, "ComboBox_lostSpeed")
        Me.ComboBox_lostSpeed.FormattingEnabled = True
        Me.ComboBox_lostSpeed.Name = "ComboBox_lostSpeed"
        '
        'NumericUpDown_lostSpeedDelay
        '
        resources.ApplyResources(Me.NumericUpDown_lostSpeedDelay, "NumericUpDown_lostSpeedDelay")
        Me.NumericUpDown_lostSpeedDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_lostSpeedDelay.Name = "NumericUpDown_lostSpeedDelay"
        '
        'Label_name_lostSpeedDelay
        '
        resources.ApplyResources(Me.Label_name_lostSpeedDelay, "Label_name_lostSpeedDelay")
        Me.Label_name_lostSpeedDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lostSpeedDelay.Name = "Label_name_lostSpeedDelay"
        '
        'Label_name_lostSpeed
        '
        resources.ApplyResources(Me.Label_name_lostSpeed, "Label_name_lostSpeed")
        Me.Label_name_lostSpeed.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lostSpeed.Name = "Label_name_lostSpeed"
        '
        'Label_value_lostSpeedDelay
        '
        resources.ApplyResources(Me.Label_value_lostSpeedDelay, "Label_value_lostSpeedDelay")
        Me.Label_value_lostSpeedDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lostSpeedDelay.Name = "Label_value_lostSpeedDelay"
        '
        'TrackBar_lostSpeedDelay
        '
        resources.ApplyResources(Me.TrackBar_lostSpeedDelay, "TrackBar_lostSpeedDelay")
        Me.TrackBar_lostSpeedDelay.LargeChange = 1
        Me.TrackBar_lostSpeedDelay.Maximum = 3600
        Me.TrackBar_lostSpeedDelay.Name = "TrackBar_lostSpeedDelay"
        Me.TrackBar_lostSpeedDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_unit_lostSpeedDelay
        '
        resources.ApplyResources(Me.Label_unit_lostSpeedDelay, "Label_unit_lostSpeedDelay")
        Me.Label_unit_lostSpeedDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_lostSpeedDelay.Name = "Label_unit_lostSpeedDelay"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBox_OS_Shutdown)
        Me.GroupBox9.Controls.Add(Me.Panel_OS_Shutdown)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'CheckBox_OS_Shutdown
        '
        resources.ApplyResources(Me.CheckBox_OS_Shutdown, "CheckBox_OS_Shutdown")
        Me.CheckBox_OS_Shutdown.Name = "CheckBox_OS_Shutdown"
        Me.CheckBox_OS_Shutdown.UseVisualStyleBackColor = True
        '
        'Panel_OS_Shutdown
        '
        Me.Panel_OS_Shutdown.Controls.Add(Me.Label_range_OS_ShutdownDelay)
        Me.Panel_OS_Shutdown.Controls.Add(Me.Label_range_OS_Shutdown)
        Me.Panel_OS_Shutdown.Controls.Add(Me.NumericUpDown_OS_ShutdownDelay)
        Me.Panel_OS_Shutdown.Controls.Add(Me.NumericUpDown_OS_Shutdown)
        Me.Panel_OS_Shutdown.Controls.Add(Me.Label_value_OS_ShutdownDelay)
        Me.Panel_OS_Shutdown.Controls.Add(Me.Label_value_OS_Shutdown)
        Me.Panel_OS_Shutdown.Controls.Add(Me.TrackBar_OS_ShutdownDelay)
        Me.Panel_OS_Shutdown.Controls.Add(Me.TrackBar_OS_Shutdown)
        Me.Panel_OS_Shutdown.Controls.Add(Me.Label_name_OS_ShutdownDelay)
        Me.Panel_OS_Shutdown.Controls.Add(Me.Label_name_OS_Shutdown)
        Me.Panel_OS_Shutdown.Controls.Add(Me.Label_unit_OS_ShutdownDelay)
        Me.Panel_OS_Shutdown.Controls.Add(Me.Label_unit_OS_Shutdown)
        resources.ApplyResources(Me.Panel_OS_Shutdown, "Panel_OS_Shutdown")
        Me.Panel_OS_Shutdown.Name = "Panel_OS_Shutdown"
        '
        'Label_range_OS_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_range_OS_ShutdownDelay, "Label_range_OS_ShutdownDelay")
        Me.Label_range_OS_ShutdownDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OS_ShutdownDelay.Name = "Label_range_OS_ShutdownDelay"
        '
        'Label_range_OS_Shutdown
        '
        resources.ApplyResources(Me.Label_range_OS_Shutdown, "Label_range_OS_Shutdown")
        Me.Label_range_OS_Shutdown.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OS_Shutdown.Name = "Label_range_OS_Shutdown"
        '
        'NumericUpDown_OS_ShutdownDelay
        '
        resources.ApplyResources(Me.NumericUpDown_OS_ShutdownDelay, "NumericUpDown_OS_ShutdownDelay")
        Me.NumericUpDown_OS_ShutdownDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_OS_ShutdownDelay.Name = "NumericUpDown_OS_ShutdownDelay"
        '
        'NumericUpDown_OS_Shutdown
        '
        resources.ApplyResources(Me.NumericUpDown_OS_Shutdown, "NumericUpDown_OS_Shutdown")
        Me.NumericUpDown_OS_Shutdown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_OS_Shutdown.Name = "NumericUpDown_OS_Shutdown"
        '
        'Label_value_OS_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_value_OS_ShutdownDelay, "Label_value_OS_ShutdownDelay")
        Me.Label_value_OS_ShutdownDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OS_ShutdownDelay.Name = "Label_value_OS_ShutdownDelay"
        '
        'Label_value_OS_Shutdown
        '
        resources.ApplyResources(Me.Label_value_OS_Shutdown, "Label_value_OS_Shutdown")
        Me.Label_value_OS_Shutdown.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OS_Shutdown.Name = "Label_value_OS_Shutdown"
        '
        'TrackBar_OS_ShutdownDelay
        '
        resources.ApplyResources(Me.TrackBar_OS_ShutdownDelay, "TrackBar_OS_ShutdownDelay")
        Me.TrackBar_OS_ShutdownDelay.LargeChange = 1
        Me.TrackBar_OS_ShutdownDelay.Maximum = 3600
        Me.TrackBar_OS_ShutdownDelay.Name = "TrackBar_OS_ShutdownDelay"
        Me.TrackBar_OS_ShutdownDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar_OS_Shutdown
        '
        resources.ApplyResources(Me.TrackBar_OS_Shutdown, "TrackBar_OS_Shutdown")
        Me.TrackBar_OS_Shutdown.LargeChange = 1
        Me.TrackBar_OS_Shutdown.Maximum = 200
        Me.TrackBar_OS_Shutdown.Name = "TrackBar_OS_Shutdown"
        Me.TrackBar_OS_Shutdown.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_OS_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_name_OS_ShutdownDelay, "Label_name_OS_ShutdownDelay")
        Me.Label_name_OS_ShutdownDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_OS_ShutdownDelay.Name = "Label_name_OS_ShutdownDelay"
        '
        'Label_name_OS_Shutdown
        '
        resources.ApplyResources(Me.Label_name_OS_Shutdown, "Label_name_OS_Shutdown")
        Me.Label_name_OS_Shutdown.ForeColor = System.Drawing.Color.Black
        Me.Label_name_OS_Shutdown.Name = "Label_name_OS_Shutdown"
        '
        'Label_unit_OS_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_unit_OS_ShutdownDelay, "Label_unit_OS_ShutdownDelay")
        Me.Label_unit_OS_ShutdownDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OS_ShutdownDelay.Name = "Label_unit_OS_ShutdownDelay"
        '
        'Label_unit_OS_Shutdown
        '
        resources.ApplyResources(Me.Label_unit_OS_Shutdown, "Label_unit_OS_Shutdown")
        Me.Label_unit_OS_Shutdown.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OS_Shutdown.Name = "Label_unit_OS_Shutdown"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox_US_Shutdown)
        Me.GroupBox10.Controls.Add(Me.Panel_US_Shutdown)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'CheckBox_US_Shutdown
        '
        resources.ApplyResources(Me.CheckBox_US_Shutdown, "CheckBox_US_Shutdown")
        Me.CheckBox_US_Shutdown.Name = "CheckBox_US_Shutdown"
        Me.CheckBox_US_Shutdown.UseVisualStyleBackColor = True
        '
        'Panel_US_Shutdown
        '
        Me.Panel_US_Shutdown.Controls.Add(Me.Label_range_US_ShutdownDelay)
        Me.Panel_US_Shutdown.Controls.Add(Me.Label_range_US_Shutdown)
        Me.Panel_US_Shutdown.Controls.Add(Me.NumericUpDown_US_ShutdownDelay)
        Me.Panel_US_Shutdown.Controls.Add(Me.NumericUpDown_US_Shutdown)
        Me.Panel_US_Shutdown.Controls.Add(Me.Label_value_US_Shutdown)
        Me.Panel_US_Shutdown.Controls.Add(Me.Label_value_US_ShutdownDelay)
        Me.Panel_US_Shutdown.Controls.Add(Me.TrackBar_US_ShutdownDelay)
        Me.Panel_US_Shutdown.Controls.Add(Me.TrackBar_US_Shutdown)
        Me.Panel_US_Shutdown.Controls.Add(Me.Label_name_US_ShutdownDelay)
        Me.Panel_US_Shutdown.Controls.Add(Me.Label_name_US_Shutdown)
        Me.Panel_US_Shutdown.Controls.Add(Me.Label_unit_US_ShutdownDelay)
        Me.Panel_US_Shutdown.Controls.Add(Me.Label_unit_US_Shutdown)
        resources.ApplyResources(Me.Panel_US_Shutdown, "Panel_US_Shutdown")
        Me.Panel_US_Shutdown.Name = "Panel_US_Shutdown"
        '
        'Label_range_US_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_range_US_ShutdownDelay, "Label_range_US_ShutdownDelay")
        Me.Label_range_US_ShutdownDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_US_ShutdownDelay.Name = "Label_range_US_ShutdownDelay"
        '
        'Label_range_US_Shutdown
        '
        resources.ApplyResources(Me.Label_range_US_Shutdown, "Label_range_US_Shutdown")
        Me.Label_range_US_Shutdown.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_US_Shutdown.Name = "Label_range_US_Shutdown"
        '
        'NumericUpDown_US_ShutdownDelay
        '
        resources.ApplyResources(Me.NumericUpDown_US_ShutdownDelay, "NumericUpDown_US_ShutdownDelay")
        Me.NumericUpDown_US_ShutdownDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_US_ShutdownDelay.Name = "NumericUpDown_US_ShutdownDelay"
        '
        'NumericUpDown_US_Shutdown
        '
        resources.ApplyResources(Me.NumericUpDown_US_Shutdown, "NumericUpDown_US_Shutdown")
        Me.NumericUpDown_US_Shutdown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_US_Shutdown.Name = "NumericUpDown_US_Shutdown"
        '
        'Label_value_US_Shutdown
        '
        resources.ApplyResources(Me.Label_value_US_Shutdown, "Label_value_US_Shutdown")
        Me.Label_value_US_Shutdown.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_US_Shutdown.Name = "Label_value_US_Shutdown"
        '
        'Label_value_US_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_value_US_ShutdownDelay, "Label_value_US_ShutdownDelay")
        Me.Label_value_US_ShutdownDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_US_ShutdownDelay.Name = "Label_value_US_ShutdownDelay"
        '
        'TrackBar_US_ShutdownDelay
        '
        resources.ApplyResources(Me.TrackBar_US_ShutdownDelay, "TrackBar_US_ShutdownDelay")
        Me.TrackBar_US_ShutdownDelay.LargeChange = 1
        Me.TrackBar_US_ShutdownDelay.Maximum = 3600
        Me.TrackBar_US_ShutdownDelay.Name = "TrackBar_US_ShutdownDelay"
        Me.TrackBar_US_ShutdownDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar_US_Shutdown
        '
        resources.ApplyResources(Me.TrackBar_US_Shutdown, "TrackBar_US_Shutdown")
        Me.TrackBar_US_Shutdown.LargeChange = 1
        Me.TrackBar_US_Shutdown.Maximum = 200
        Me.TrackBar_US_Shutdown.Name = "TrackBar_US_Shutdown"
        Me.TrackBar_US_Shutdown.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_US_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_name_US_ShutdownDelay, "Label_name_US_ShutdownDelay")
        Me.Label_name_US_ShutdownDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_US_ShutdownDelay.Name = "Label_name_US_ShutdownDelay"
        '
        'Label_name_US_Shutdown
        '
        resources.ApplyResources(Me.Label_name_US_Shutdown, "Label_name_US_Shutdown")
        Me.Label_name_US_Shutdown.ForeColor = System.Drawing.Color.Black
        Me.Label_name_US_Shutdown.Name = "Label_name_US_Shutdown"
        '
        'Label_unit_US_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_unit_US_ShutdownDelay, "Label_unit_US_ShutdownDelay")
        Me.Label_unit_US_ShutdownDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_US_ShutdownDelay.Name = "Label_unit_US_ShutdownDelay"
        '
        'Label_unit_US_Shutdown
        '
        resources.ApplyResources(Me.Label_unit_US_Shutdown, "Label_unit_US_Shutdown")
        Me.Label_unit_US_Shutdown.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_US_Shutdown.Name = "Label_unit_US_Shutdown"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Panel_OS_WarnDelay)
        Me.GroupBox6.Controls.Add(Me.CheckBox_OS_Warn)
        Me.GroupBox6.Controls.Add(Me.Panel_OS_Warn)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Panel_OS_WarnDelay
        '
        Me.Panel_OS_WarnDelay.Controls.Add(Me.NumericUpDown_OS_WarnDelay)
        Me.Panel_OS_WarnDelay.Controls.Add(Me.TrackBar_OS_WarnDelay)
        Me.Panel_OS_WarnDelay.Controls.Add(Me.Label_value_OS_WarnDelay)
        Me.Panel_OS_WarnDelay.Controls.Add(Me.Label_unit_OS_WarnDelay)
        Me.Panel_OS_WarnDelay.Controls.Add(Me.Label_range_OS_WarnDelay)
        Me.Panel_OS_WarnDelay.Controls.Add(Me.Label_name_OS_WarnDelay)
        resources.ApplyResources(Me.Panel_OS_WarnDelay, "Panel_OS_WarnDelay")
        Me.Panel_OS_WarnDelay.Name = "Panel_OS_WarnDelay"
        '
        'NumericUpDown_OS_WarnDelay
        '
        resources.ApplyResources(Me.NumericUpDown_OS_WarnDelay, "NumericUpDown_OS_WarnDelay")
        Me.NumericUpDown_OS_WarnDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_OS_WarnDelay.Name = "NumericUpDown_OS_WarnDelay"
        '
        'TrackBar_OS_WarnDelay
        '
        resources.ApplyResources(Me.TrackBar_OS_WarnDelay, "TrackBar_OS_WarnDelay")
        Me.TrackBar_OS_WarnDelay.LargeChange = 1
        Me.TrackBar_OS_WarnDelay.Maximum = 3600
        Me.TrackBar_OS_WarnDelay.Name = "TrackBar_OS_WarnDelay"
        Me.TrackBar_OS_WarnDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_OS_WarnDelay
        '
        resources.ApplyResources(Me.Label_value_OS_WarnDelay, "Label_value_OS_WarnDelay")
        Me.Label_value_OS_WarnDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OS_WarnDelay.Name = "Label_value_OS_WarnDelay"
        '
        'Label_unit_OS_WarnDelay
        '
        resources.ApplyResources(Me.Label_unit_OS_WarnDelay, "Label_unit_OS_WarnDelay")
        Me.Label_unit_OS_WarnDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OS_WarnDelay.Name = "Label_unit_OS_WarnDelay"
        '
        'Label_range_OS_WarnDelay
        '
        resources.ApplyResources(Me.Label_range_OS_WarnDelay, "Label_range_OS_WarnDelay")
        Me.Label_range_OS_WarnDelay.Name = "Label_range_OS_WarnDelay"
        '
        'Label_name_OS_WarnDelay
        '
        resources.ApplyResources(Me.Label_name_OS_WarnDelay, "Label_name_OS_WarnDelay")
        Me.Label_name_OS_WarnDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_OS_WarnDelay.Name = "Label_name_OS_WarnDelay"
        '
        'CheckBox_OS_Warn
        '
        resources.ApplyResources(Me.CheckBox_OS_Warn, "CheckBox_OS_Warn")
        Me.CheckBox_OS_Warn.Name = "CheckBox_OS_Warn"
        Me.CheckBox_OS_Warn.UseVisualStyleBackColor = True
        '
        'Panel_OS_Warn
        '
        Me.Panel_OS_Warn.Controls.Add(Me.Label_range_OS_WarnReturn)
        Me.Panel_OS_Warn.Controls.Add(Me.Label_range_OS_Warn)
        Me.Panel_OS_Warn.Controls.Add(Me.Label_value_OS_WarnReturn)
        Me.Panel_OS_Warn.Controls.Add(Me.NumericUpDown_OS_WarnReturn)
        Me.Panel_OS_Warn.Controls.Add(Me.NumericUpDown_OS_Warn)
        Me.Panel_OS_Warn.Controls.Add(Me.Label_value_OS_Warn)
        Me.Panel_OS_Warn.Controls.Add(Me.TrackBar_OS_WarnReturn)
        Me.Panel_OS_Warn.Controls.Add(Me.TrackBar_OS_Warn)
        Me.Panel_OS_Warn.Controls.Add(Me.Label_unit_OS_WarnReturn)
        Me.Panel_OS_Warn.Controls.Add(Me.Label_name_OS_Warn)
        Me.Panel_OS_Warn.Controls.Add(Me.Label_unit_OS_Warn)
        Me.Panel_OS_Warn.Controls.Add(Me.Label_name_OS_WarnReturn)
        resources.ApplyResources(Me.Panel_OS_Warn, "Panel_OS_Warn")
        Me.Panel_OS_Warn.Name = "Panel_OS_Warn"
        '
        'Label_range_OS_WarnReturn
        '
        resources.ApplyResources(Me.Label_range_OS_WarnReturn, "Label_range_OS_WarnReturn")
        Me.Label_range_OS_WarnReturn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OS_WarnReturn.Name = "Label_range_OS_WarnReturn"
        '
        'Label_range_OS_Warn
        '
        resources.ApplyResources(Me.Label_range_OS_Warn, "Label_range_OS_Warn")
        Me.Label_range_OS_Warn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OS_Warn.Name = "Label_range_OS_Warn"
        '
        'Label_value_OS_WarnReturn
        '
        resources.ApplyResources(Me.Label_value_OS_WarnReturn, "Label_value_OS_WarnReturn")
        Me.Label_value_OS_WarnReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OS_WarnReturn.Name = "Label_value_OS_WarnReturn"
        '
        'NumericUpDown_OS_WarnReturn
        '
        resources.ApplyResources(Me.NumericUpDown_OS_WarnReturn, "NumericUpDown_OS_WarnReturn")
        Me.NumericUpDown_OS_WarnReturn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_OS_WarnReturn.Name = "NumericUpDown_OS_WarnReturn"
        '
        'NumericUpDown_OS_Warn
        '
        resources.ApplyResources(Me.NumericUpDown_OS_Warn, "NumericUpDown_OS_Warn")
        Me.NumericUpDown_OS_Warn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_OS_Warn.Name = "NumericUpDown_OS_Warn"
        '
        'Label_value_OS_Warn
        '
        resources.ApplyResources(Me.Label_value_OS_Warn, "Label_value_OS_Warn")
        Me.Label_value_OS_Warn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OS_Warn.Name = "Label_value_OS_Warn"
        '
        'TrackBar_OS_WarnReturn
        '
        resources.ApplyResources(Me.TrackBar_OS_WarnReturn, "TrackBar_OS_WarnReturn")
        Me.TrackBar_OS_WarnReturn.LargeChange = 1
        Me.TrackBar_OS_WarnReturn.Maximum = 200
        Me.TrackBar_OS_WarnReturn.Name = "TrackBar_OS_WarnReturn"
        Me.TrackBar_OS_WarnReturn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar_OS_Warn
        '
        resources.ApplyResources(Me.TrackBar_OS_Warn, "TrackBar_OS_Warn")
        Me.TrackBar_OS_Warn.LargeChange = 1
        Me.TrackBar_OS_Warn.Maximum = 200
        Me.TrackBar_OS_Warn.Name = "TrackBar_OS_Warn"
        Me.TrackBar_OS_Warn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_unit_OS_WarnReturn
        '
        resources.ApplyResources(Me.Label_unit_OS_WarnReturn, "Label_unit_OS_WarnReturn")
        Me.Label_unit_OS_WarnReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OS_WarnReturn.Name = "Label_unit_OS_WarnReturn"
        '
        'Label_name_OS_Warn
        '
        resources.ApplyResources(Me.Label_name_OS_Warn, "Label_name_OS_Warn")
        Me.Label_name_OS_Warn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_OS_Warn.Name = "Label_name_OS_Warn"
        '
        'Label_unit_OS_Warn
        '
        resources.ApplyResources(Me.Label_unit_OS_Warn, "Label_unit_OS_Warn")
        Me.Label_unit_OS_Warn.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OS_Warn.Name = "Label_unit_OS_Warn"
        '
        'Label_name_OS_WarnReturn
        '
        resources.ApplyResources(Me.Label_name_OS_WarnReturn, "Label_name_OS_WarnReturn")
        Me.Label_name_OS_WarnReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_OS_WarnReturn.Name = "Label_name_OS_WarnReturn"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_US_Warn)
        Me.GroupBox7.Controls.Add(Me.Panel_US_Warn)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'CheckBox_US_Warn
        '
        resources.ApplyResources(Me.CheckBox_US_Warn, "CheckBox_US_Warn")
        Me.CheckBox_US_Warn.Name = "CheckBox_US_Warn"
        Me.CheckBox_US_Warn.UseVisualStyleBackColor = True
        '
        'Panel_US_Warn
        '
        Me.Panel_US_Warn.Controls.Add(Me.Panel_US_WarnDelay)
        Me.Panel_US_Warn.Controls.Add(Me.Label_range_US_Warn)
        Me.Panel_US_Warn.Controls.Add(Me.Label_range_US_WarnReturn)
        Me.Panel_US_Warn.Controls.Add(Me.Label_value_US_Warn)
        Me.Panel_US_Warn.Controls.Add(Me.Label_value_US_WarnReturn)
        Me.Panel_US_Warn.Controls.Add(Me.NumericUpDown_US_WarnReturn)
        Me.Panel_US_Warn.Controls.Add(Me.NumericUpDown_US_Warn)
        Me.Panel_US_Warn.Controls.Add(Me.TrackBar_US_WarnReturn)
        Me.Panel_US_Warn.Controls.Add(Me.Label_name_US_Warn)
        Me.Panel_US_Warn.Controls.Add(Me.Label_name_US_WarnReturn)
        Me.Panel_US_Warn.Controls.Add(Me.TrackBar_US_Warn)
        Me.Panel_US_Warn.Controls.Add(Me.Label_unit_US_WarnReturn)
        Me.Panel_US_Warn.Controls.Add(Me.Label10)
        resources.ApplyResources(Me.Panel_US_Warn, "Panel_US_Warn")
        Me.Panel_US_Warn.Name = "Panel_US_Warn"
        '
        'Panel_US_WarnDelay
        '
        Me.Panel_US_WarnDelay.Controls.Add(Me.NumericUpDown_US_WarnDelay)
        Me.Panel_US_WarnDelay.Controls.Add(Me.TrackBar_US_WarnDelay)
        Me.Panel_US_WarnDelay.Controls.Add(Me.Label_value_US_WarnDelay)
        Me.Panel_US_WarnDelay.Controls.Add(Me.Label_unit_US_WarnDelay)
        Me.Panel_US_WarnDelay.Controls.Add(Me.Label_range_US_WarnDelay)
        Me.Panel_US_WarnDelay.Controls.Add(Me.Label_name_US_WarnDelay)
        resources.ApplyResources(Me.Panel_US_WarnDelay, "Panel_US_WarnDelay")
        Me.Panel_US_WarnDelay.Name = "Panel_US_WarnDelay"
        '
        'NumericUpDown_US_WarnDelay
        '
        resources.ApplyResources(Me.NumericUpDown_US_WarnDelay, "NumericUpDown_US_WarnDelay")
        Me.NumericUpDown_US_WarnDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_US_WarnDelay.Name = "NumericUpDown_US_WarnDelay"
        '
        'TrackBar_US_WarnDelay
        '
        resources.ApplyResources(Me.TrackBar_US_WarnDelay, "TrackBar_US_WarnDelay")
        Me.TrackBar_US_WarnDelay.LargeChange = 1
        Me.TrackBar_US_WarnDelay.Maximum = 3600
        Me.TrackBar_US_WarnDelay.Name = "TrackBar_US_WarnDelay"
        Me.TrackBar_US_WarnDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_US_WarnDelay
        '
        resources.ApplyResources(Me.Label_value_US_WarnDelay, "Label_value_US_WarnDelay")
        Me.Label_value_US_WarnDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_US_WarnDelay.Name = "Label_value_US_WarnDelay"
        '
        'Label_unit_US_WarnDelay
        '
        resources.ApplyResources(Me.Label_unit_US_WarnDelay, "Label_unit_US_WarnDelay")
        Me.Label_unit_US_WarnDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_US_WarnDelay.Name = "Label_unit_US_WarnDelay"
        '
        'Label_range_US_WarnDelay
        '
        resources.ApplyResources(Me.Label_range_US_WarnDelay, "Label_range_US_WarnDelay")
        Me.Label_range_US_WarnDelay.Name = "Label_range_US_WarnDelay"
        '
        'Label_name_US_WarnDelay
        '
        resources.ApplyResources(Me.Label_name_US_WarnDelay, "Label_name_US_WarnDelay")
        Me.Label_name_US_WarnDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_US_WarnDelay.Name = "Label_name_US_WarnDelay"
        '
        'Label_range_US_Warn
        '
        resources.ApplyResources(Me.Label_range_US_Warn, "Label_range_US_Warn")
        Me.Label_range_US_Warn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_US_Warn.Name = "Label_range_US_Warn"
        '
        'Label_range_US_WarnReturn
        '
        resources.ApplyResources(Me.Label_range_US_WarnReturn, "Label_range_US_WarnReturn")
        Me.Label_range_US_WarnReturn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_US_WarnReturn.Name = "Label_range_US_WarnReturn"
        '
        'Label_value_US_Warn
        '
        resources.ApplyResources(Me.Label_value_US_Warn, "Label_value_US_Warn")
        Me.Label_value_US_Warn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_US_Warn.Name = "Label_value_US_Warn"
        '
        'Label_value_US_WarnReturn
        '
        resources.ApplyResources(Me.Label_value_US_WarnReturn, "Label_value_US_WarnReturn")
        Me.Label_value_US_WarnReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_US_WarnReturn.Name = "Label_value_US_WarnReturn"
        '
        'NumericUpDown_US_WarnReturn
        '
        resources.ApplyResources(Me.NumericUpDown_US_WarnReturn, "NumericUpDown_US_WarnReturn")
        Me.NumericUpDown_US_WarnReturn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_US_WarnReturn.Name = "NumericUpDown_US_WarnReturn"
        '
        'NumericUpDown_US_Warn
        '
        resources.ApplyResources(Me.NumericUpDown_US_Warn, "NumericUpDown_US_Warn")
        Me.NumericUpDown_US_Warn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_US_Warn.Name = "NumericUpDown_US_Warn"
        '
        'TrackBar_US_WarnReturn
        '
        resources.ApplyResources(Me.TrackBar_US_WarnReturn, "TrackBar_US_WarnReturn")
        Me.TrackBar_US_WarnReturn.LargeChange = 1
        Me.TrackBar_US_WarnReturn.Maximum = 200
        Me.TrackBar_US_WarnReturn.Name = "TrackBar_US_WarnReturn"
        Me.TrackBar_US_WarnReturn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_US_Warn
        '
        resources.ApplyResources(Me.Label_name_US_Warn, "Label_name_US_Warn")
        Me.Label_name_US_Warn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_US_Warn.Name = "Label_name_US_Warn"
        '
        'Label_name_US_WarnReturn
        '
        resources.ApplyResources(Me.Label_name_US_WarnReturn, "Label_name_US_WarnReturn")
        Me.Label_name_US_WarnReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_US_WarnReturn.Name = "Label_name_US_WarnReturn"
        '
        'TrackBar_US_Warn
        '
        resources.ApplyResources(Me.TrackBar_US_Warn, "TrackBar_US_Warn")
        Me.TrackBar_US_Warn.LargeChange = 1
        Me.TrackBar_US_Warn.Maximum = 200
        Me.TrackBar_US_Warn.Name = "TrackBar_US_Warn"
        Me.TrackBar_US_Warn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_unit_US_WarnReturn
        '
        resources.ApplyResources(Me.Label_unit_US_WarnReturn, "Label_unit_US_WarnReturn")
        Me.Label_unit_US_WarnReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_US_WarnReturn.Name = "Label_unit_US_WarnReturn"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        '
        'Frm_Engine_Speed
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel5)
        Me.Name = "Frm_Engine_Speed"
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox_overShoot.ResumeLayout(False)
        Me.GroupBox_overShoot.PerformLayout()
        Me.Panel_overShoot.ResumeLayout(False)
        Me.Panel_overShoot.PerformLayout()
        CType(Me.NumericUpDown_overShootDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_overShootDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_overShoot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_lostSpeed.ResumeLayout(False)
        Me.GroupBox_lostSpeed.PerformLayout()
        CType(Me.NumericUpDown_lostSpeedDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lostSpeedDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel_OS_Shutdown.ResumeLayout(False)
        Me.Panel_OS_Shutdown.PerformLayout()
        CType(Me.NumericUpDown_OS_ShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_OS_Shutdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OS_ShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OS_Shutdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel_US_Shutdown.ResumeLayout(False)
        Me.Panel_US_Shutdown.PerformLayout()
        CType(Me.NumericUpDown_US_ShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_US_Shutdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_US_ShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_US_Shutdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel_OS_WarnDelay.ResumeLayout(False)
        Me.Panel_OS_WarnDelay.PerformLayout()
        CType(Me.NumericUpDown_OS_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OS_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_OS_Warn.ResumeLayout(False)
        Me.Panel_OS_Warn.PerformLayout()
        CType(Me.NumericUpDown_OS_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_OS_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OS_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OS_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel_US_Warn.ResumeLayout(False)
        Me.Panel_US_Warn.PerformLayout()
        Me.Panel_US_WarnDelay.ResumeLayout(False)
        Me.Panel_US_WarnDelay.PerformLayout()
        CType(Me.NumericUpDown_US_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_US_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_US_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_US_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_US_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_US_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_OS_Shutdown As System.Windows.Forms.Panel
    Friend WithEvents Label_range_OS_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_value_OS_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_OS_Shutdown As System.Windows.Forms.Label
    Friend WithEvents Label_value_OS_Shutdown As System.Windows.Forms.Label
    Friend WithEvents TrackBar_OS_ShutdownDelay As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_OS_Shutdown As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_OS_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_OS_Shutdown As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_US_Shutdown As System.Windows.Forms.Panel
    Friend WithEvents Label_range_US_Shutdown As System.Windows.Forms.Label
    Friend WithEvents Label_range_US_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_value_US_Shutdown As System.Windows.Forms.Label
    Friend WithEvents Label_value_US_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_US_ShutdownDelay As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_US_Shutdown As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_US_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_US_Shutdown As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_OS_Warn As System.Windows.Forms.Panel
    Friend WithEvents Label_range_OS_Warn As System.Windows.Forms.Label
    Friend WithEvents Label_range_OS_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_OS_WarnReturn As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_OS_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_value_OS_Warn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_OS_Warn As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_OS_Warn As System.Windows.Forms.Label
    Friend WithEvents Label_name_OS_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_US_Warn As System.Windows.Forms.Panel
    Friend WithEvents Label_range_US_Warn As System.Windows.Forms.Label
    Friend WithEvents Label_range_US_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_US_WarnReturn As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_US_Warn As System.Windows.Forms.Label
    Friend WithEvents Label_value_US_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_name_US_Warn As System.Windows.Forms.Label
    Friend WithEvents Label_name_US_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_US_Warn As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox_lostSpeed As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_lostSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label_name_lostSpeed As System.Windows.Forms.Label
    Friend WithEvents Label_value_lostSpeedDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_lostSpeedDelay As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_OS_ShutdownDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_OS_Shutdown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_OS_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_OS_Shutdown As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_US_ShutdownDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_US_Shutdown As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_OS_Warn As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_US_Warn As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_US_Shutdown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_US_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_US_Shutdown As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_lostSpeedDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_lostSpeedDelay As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_OS_WarnReturn As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_OS_Warn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_OS_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_unit_OS_Warn As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_US_WarnReturn As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_US_Warn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_US_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_overShoot As System.Windows.Forms.GroupBox
    Friend WithEvents Label_note_overShoot As System.Windows.Forms.Label
    Friend WithEvents Label_name_overShoot As System.Windows.Forms.Label
    Friend WithEvents Label_unit_overShoot As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_overShoot As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_overShoot As System.Windows.Forms.Label
    Friend WithEvents Panel_OS_WarnDelay As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_OS_WarnDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_OS_WarnDelay As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_OS_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_OS_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_OS_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_OS_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Panel_US_WarnDelay As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_US_WarnDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_US_WarnDelay As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_US_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_US_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_US_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_US_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents CheckBox_OS_Shutdown As System.Windows.Forms.CheckBox
    Friend WithEvents Label_range_lostSpeedDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_lostSpeedDelay As System.Windows.Forms.TrackBar
    Friend WithEvents Panel_overShoot As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_overShootDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_overShootDelay As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_overShootDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_overShootDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_overShootDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_overShootDelay As System.Windows.Forms.Label
End Class
