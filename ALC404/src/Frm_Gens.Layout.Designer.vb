Partial Class Frm_Gens
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Gens))
        Me.NumericUpDown_transientDelay = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_loadFreq = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_ratedVolt = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox_poles = New System.Windows.Forms.ComboBox()
        Me.Label_range_transientDelay = New System.Windows.Forms.Label()
        Me.Label_value_transientDelay = New System.Windows.Forms.Label()
        Me.Label_range_loadFreq = New System.Windows.Forms.Label()
        Me.Label_value_loadFreq = New System.Windows.Forms.Label()
        Me.Label_range_ratedVolt = New System.Windows.Forms.Label()
        Me.Label_value_ratedVolt = New System.Windows.Forms.Label()
        Me.Panel_OL_Warn = New System.Windows.Forms.Panel()
        Me.Label_value_OL_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_value_OL_WarnReturn = New System.Windows.Forms.Label()
        Me.Label_value_OL_Warn = New System.Windows.Forms.Label()
        Me.TrackBar_OL_WarnDelay = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_OL_WarnDelay = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_OL_WarnReturn = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_OL_Warn = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_OL_WarnReturn = New System.Windows.Forms.TrackBar()
        Me.Label_range_OL_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_range_OL_WarnReturn = New System.Windows.Forms.Label()
        Me.Label_range_OL_Warn = New System.Windows.Forms.Label()
        Me.TrackBar_OL_Warn = New System.Windows.Forms.TrackBar()
        Me.Label_name_OL_Warn = New System.Windows.Forms.Label()
        Me.Label_name_OL_WarnReturn = New System.Windows.Forms.Label()
        Me.Label_name_OL_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_unit_OL_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_unit_OL_WarnReturn = New System.Windows.Forms.Label()
        Me.Label_unit_OL_Warn = New System.Windows.Forms.Label()
        Me.TrackBar_transientDelay = New System.Windows.Forms.TrackBar()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_OL_Warn = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label_name_genPoles = New System.Windows.Forms.Label()
        Me.CheckBox_DCgensetCheckACenable = New System.Windows.Forms.CheckBox()
        Me.ComboBox_GensType = New System.Windows.Forms.ComboBox()
        Me.Label_name_GensType = New System.Windows.Forms.Label()
        Me.NumericUpDown_loadVolt = New System.Windows.Forms.NumericUpDown()
        Me.Label_range_loadVolt = New System.Windows.Forms.Label()
        Me.Label_value_loadVolt = New System.Windows.Forms.Label()
        Me.Label_name_transientDelay = New System.Windows.Forms.Label()
        Me.Label_name_loadVolt = New System.Windows.Forms.Label()
        Me.Label_name_ratedVolt = New System.Windows.Forms.Label()
        Me.Label_unit_transientDelay = New System.Windows.Forms.Label()
        Me.Label_uint_loadVolt = New System.Windows.Forms.Label()
        Me.Label_unit_ratedVolt = New System.Windows.Forms.Label()
        Me.Panel_ratedFreq = New System.Windows.Forms.Panel()
        Me.NumericUpDown_ratedFreq = New System.Windows.Forms.NumericUpDown()
        Me.Label_range_ratedFreq = New System.Windows.Forms.Label()
        Me.Label_value_ratedFreq = New System.Windows.Forms.Label()
        Me.Label_name_ratedFreq = New System.Windows.Forms.Label()
        Me.Label_unit_ratedFreq = New System.Windows.Forms.Label()
        Me.TrackBar_ratedFreq = New System.Windows.Forms.TrackBar()
        Me.TrackBar_ratedVolt = New System.Windows.Forms.TrackBar()
        Me.Panel_loadFreq = New System.Windows.Forms.Panel()
        Me.Label_name_loadFreq = New System.Windows.Forms.Label()
        Me.Label_unit_loadFreq = New System.Windows.Forms.Label()
        Me.TrackBar_loadFreq = New System.Windows.Forms.TrackBar()
        Me.TrackBar_loadVolt = New System.Windows.Forms.TrackBar()
        Me.CheckBox_UL_Shutdown = New System.Windows.Forms.CheckBox()
        Me.Panel_GensOpt = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel_PT = New System.Windows.Forms.Panel()
        Me.Label_range_PT_secondary = New System.Windows.Forms.Label()
        Me.Label_value_PT_secondary = New System.Windows.Forms.Label()
        Me.Label_range_PT_primary = New System.Windows.Forms.Label()
        Me.Label_value_PT_primary = New System.Windows.Forms.Label()
        Me.NumericUpDown_PT_secondary = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_PT_primary = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_PT_secondary = New System.Windows.Forms.TrackBar()
        Me.TrackBar_PT_primary = New System.Windows.Forms.TrackBar()
        Me.Label_name_PT_secondary = New System.Windows.Forms.Label()
        Me.Label_name_PT_primary = New System.Windows.Forms.Label()
        Me.Label_unit_PT_secondary = New System.Windows.Forms.Label()
        Me.Label_unit_PT_primary = New System.Windows.Forms.Label()
        Me.CheckBox_PT = New System.Windows.Forms.CheckBox()
        Me.Label_unit_UL_Shutdown = New System.Windows.Forms.Label()
        Me.Label_unit_UL_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_value_UL_WarnReturn = New System.Windows.Forms.Label()
        Me.Label_name_UF_Shutdown = New System.Windows.Forms.Label()
        Me.Label_value_UL_Warn = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_OL_Shutdown = New System.Windows.Forms.CheckBox()
        Me.Panel_OL_Shutdown = New System.Windows.Forms.Panel()
        Me.Label_value_OL_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_value_OL_Shutdown = New System.Windows.Forms.Label()
        Me.Label_range_OL_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_range_OL_Shutdown = New System.Windows.Forms.Label()
        Me.NumericUpDown_OL_ShutdownDelay = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_OL_Shutdown = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_OL_ShutdownDelay = New System.Windows.Forms.TrackBar()
        Me.TrackBar_OL_Shutdown = New System.Windows.Forms.TrackBar()
        Me.Label_name_OL_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_name_OL_Shutdown = New System.Windows.Forms.Label()
        Me.Label_unit_OL_ShutdownDelay = New System.Windows.Forms.Label()
        Me.Label_unit_OL_Shutdown = New System.Windows.Forms.Label()
        Me.Panel_UnderOverLimit_Protect = New System.Windows.Forms.Panel()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Panel_UL_Shutdown = New System.Windows.Forms.Panel()
        Me.Label_value_UL_Shutdown = New System.Windows.Forms.Label()
        Me.Label_value_UL_ShutdownDelay = New System.Windows.Forms.Label()
        Me.TrackBar_UL_ShutdownDelay = New System.Windows.Forms.TrackBar()
        Me.Label_range_UL_Shutdown = New System.Windows.Forms.Label()
        Me.NumericUpDown_UL_ShutdownDelay = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_UL_Shutdown = New System.Windows.Forms.NumericUpDown()
        Me.Label_range_UL_ShutdownDelay = New System.Windows.Forms.Label()
        Me.TrackBar_UL_Shutdown = New System.Windows.Forms.TrackBar()
        Me.Label_name_UL_ShutdownDelay = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Panel_UL_Warn = New System.Windows.Forms.Panel()
        Me.Label_value_UL_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_range_UL_WarnReturn = New System.Windows.Forms.Label()
        Me.NumericUpDown_UL_WarnDelay = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_UL_WarnReturn = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_UL_Warn = New System.Windows.Forms.NumericUpDown()
        Me.Label_range_UL_Warn = New System.Windows.Forms.Label()
        Me.Label_range_UL_WarnDelay = New System.Windows.Forms.Label()
        Me.TrackBar_UL_WarnDelay = New System.Windows.Forms.TrackBar()
        Me.TrackBar_UL_WarnReturn = New System.Windows.Forms.TrackBar()
        Me.Label_name_UL_Warn = New System.Windows.Forms.Label()
        Me.TrackBar_UL_Warn = New System.Windows.Forms.TrackBar()
        Me.Label_name_UL_WarnReturn = New System.Windows.Forms.Label()
        Me.Label_name_UL_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_unit_UL_WarnDelay = New System.Windows.Forms.Label()
        Me.Label_unit_UL_WarnReturn = New System.Windows.Forms.Label()
        Me.Label_unit_UL_Warn = New System.Windows.Forms.Label()
        Me.CheckBox_UL_Warn = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ComboBox_DCgenset_AC_system = New System.Windows.Forms.ComboBox()
        Me.GroupBox_DC_Check_AC = New System.Windows.Forms.GroupBox()
        CType(Me.NumericUpDown_transientDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_loadFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ratedVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_OL_Warn.SuspendLayout()
        CType(Me.TrackBar_OL_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_OL_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_OL_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_OL_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OL_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OL_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_transientDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NumericUpDown_loadVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ratedFreq.SuspendLayout()
        CType(Me.NumericUpDown_ratedFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ratedFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ratedVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_loadFreq.SuspendLayout()
        CType(Me.TrackBar_loadFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_loadVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_GensOpt.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel_PT.SuspendLayout()
        CType(Me.NumericUpDown_PT_secondary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_PT_primary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_PT_secondary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_PT_primary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.Panel_OL_Shutdown.SuspendLayout()
        CType(Me.NumericUpDown_OL_ShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_OL_Shutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OL_ShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OL_Shutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_UnderOverLimit_Protect.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel_UL_Shutdown.SuspendLayout()
        CType(Me.TrackBar_UL_ShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_UL_ShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_UL_Shutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_UL_Shutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.Panel_UL_Warn.SuspendLayout()
        CType(Me.NumericUpDown_UL_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_UL_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_UL_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_UL_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_UL_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_UL_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.GroupBox_DC_Check_AC.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumericUpDown_transientDelay
        '
        Me.NumericUpDown_transientDelay.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_transientDelay, "NumericUpDown_transientDelay")
        Me.NumericUpDown_transientDelay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_transientDelay.Maximum = New Decimal(New Integer() {300, 0, 0, 65536})
        Me.NumericUpDown_transientDelay.Name = "NumericUpDown_transientDelay"
        '
        'NumericUpDown_loadFreq
        '
        resources.ApplyResources(Me.NumericUpDown_loadFreq, "NumericUpDown_loadFreq")
        Me.NumericUpDown_loadFreq.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_loadFreq.Name = "NumericUpDown_loadFreq"
        '
        'NumericUpDown_ratedVolt
        '
        resources.ApplyResources(Me.NumericUpDown_ratedVolt, "NumericUpDown_ratedVolt")
        Me.NumericUpDown_ratedVolt.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_ratedVolt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_ratedVolt.Name = "NumericUpDown_ratedVolt"
        Me.NumericUpDown_ratedVolt.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ComboBox_poles
        '
        Me.ComboBox_poles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_poles, "ComboBox_poles")
        Me.ComboBox_poles.FormattingEnabled = True
        Me.ComboBox_poles.Name = "ComboBox_poles"
        '
        'Label_range_transientDelay
        '
        resources.ApplyResources(Me.Label_range_transientDelay, "Label_range_transientDelay")
        Me.Label_range_transientDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_transientDelay.Name = "Label_range_transientDelay"
        '
        'Label_value_transientDelay
        '
        resources.ApplyResources(Me.Label_value_transientDelay, "Label_value_transientDelay")
        Me.Label_value_transientDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_transientDelay.Name = "Label_value_transientDelay"
        '
        'Label_range_loadFreq
        '
        resources.ApplyResources(Me.Label_range_loadFreq, "Label_range_loadFreq")
        Me.Label_range_loadFreq.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_loadFreq.Name = "Label_range_loadFreq"
        '
        'Label_value_loadFreq
        '
        resources.ApplyResources(Me.Label_value_loadFreq, "Label_value_loadFreq")
        Me.Label_value_loadFreq.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_loadFreq.Name = "Label_value_loadFreq"
        '
        'Label_range_ratedVolt
        '
        resources.ApplyResources(Me.Label_range_ratedVolt, "Label_range_ratedVolt")
        Me.Label_range_ratedVolt.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_ratedVolt.Name = "Label_range_ratedVolt"
        '
        'Label_value_ratedVolt
        '
        resources.ApplyResources(Me.Label_value_ratedVolt, "Label_value_ratedVolt")
        Me.Label_value_ratedVolt.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_ratedVolt.Name = "Label_value_ratedVolt"
        '
        'Panel_OL_Warn
        '
        Me.Panel_OL_Warn.Controls.Add(Me.Label_value_OL_WarnDelay)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_value_OL_WarnReturn)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_value_OL_Warn)
        Me.Panel_OL_Warn.Controls.Add(Me.TrackBar_OL_WarnDelay)
        Me.Panel_OL_Warn.Controls.Add(Me.NumericUpDown_OL_WarnDelay)
        Me.Panel_OL_Warn.Controls.Add(Me.NumericUpDown_OL_WarnReturn)
        Me.Panel_OL_Warn.Controls.Add(Me.NumericUpDown_OL_Warn)
        Me.Panel_OL_Warn.Controls.Add(Me.TrackBar_OL_WarnReturn)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_range_OL_WarnDelay)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_range_OL_WarnReturn)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_range_OL_Warn)
        Me.Panel_OL_Warn.Controls.Add(Me.TrackBar_OL_Warn)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_name_OL_Warn)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_name_OL_WarnReturn)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_name_OL_WarnDelay)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_unit_OL_WarnDelay)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_unit_OL_WarnReturn)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_unit_OL_Warn)
        resources.ApplyResources(Me.Panel_OL_Warn, "Panel_OL_Warn")
        Me.Panel_OL_Warn.Name = "Panel_OL_Warn"
        '
        'Label_value_OL_WarnDelay
        '
        resources.ApplyResources(Me.Label_value_OL_WarnDelay, "Label_value_OL_WarnDelay")
        Me.Label_value_OL_WarnDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OL_WarnDelay.Name = "Label_value_OL_WarnDelay"
        '
        'Label_value_OL_WarnReturn
        '
        resources.ApplyResources(Me.Label_value_OL_WarnReturn, "Label_value_OL_WarnReturn")
        Me.Label_value_OL_WarnReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OL_WarnReturn.Name = "Label_value_OL_WarnReturn"
        '
        'Label_value_OL_Warn
        '
        resources.ApplyResources(Me.Label_value_OL_Warn, "Label_value_OL_Warn")
        Me.Label_value_OL_Warn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OL_Warn.Name = "Label_value_OL_Warn"
        '
        'TrackBar_OL_WarnDelay
        '
        resources.ApplyResources(Me.TrackBar_OL_WarnDelay, "TrackBar_OL_WarnDelay")
        Me.TrackBar_OL_WarnDelay.LargeChange = 1
        Me.TrackBar_OL_WarnDelay.Maximum = 3600
        Me.TrackBar_OL_WarnDelay.Name = "TrackBar_OL_WarnDelay"
        Me.TrackBar_OL_WarnDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_OL_WarnDelay
        '
        resources.ApplyResources(Me.NumericUpDown_OL_WarnDelay, "NumericUpDown_OL_WarnDelay")
        Me.NumericUpDown_OL_WarnDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_OL_WarnDelay.Name = "NumericUpDown_OL_WarnDelay"
        '
        'NumericUpDown_OL_WarnReturn
        '
        resources.ApplyResources(Me.NumericUpDown_OL_WarnReturn, "NumericUpDown_OL_WarnReturn")
        Me.NumericUpDown_OL_WarnReturn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_OL_WarnReturn.Name = "NumericUpDown_OL_WarnReturn"
        '
        'NumericUpDown_OL_Warn
        '
        resources.ApplyResources(Me.NumericUpDown_OL_Warn, "NumericUpDown_OL_Warn")
        Me.NumericUpDown_OL_Warn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_OL_Warn.Name = "NumericUpDown_OL_Warn"
        '
        'TrackBar_OL_WarnReturn
        '
        resources.ApplyResources(Me.TrackBar_OL_WarnReturn, "TrackBar_OL_WarnReturn")
        Me.TrackBar_OL_WarnReturn.LargeChange = 1
        Me.TrackBar_OL_WarnReturn.Maximum = 200
        Me.TrackBar_OL_WarnReturn.Name = "TrackBar_OL_WarnReturn"
        Me.TrackBar_OL_WarnReturn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_range_OL_WarnDelay
        '
        resources.ApplyResources(Me.Label_range_OL_WarnDelay, "Label_range_OL_WarnDelay")
        Me.Label_range_OL_WarnDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OL_WarnDelay.Name = "Label_range_OL_WarnDelay"
        '
        'Label_range_OL_WarnReturn
        '
        resources.ApplyResources(Me.Label_range_OL_WarnReturn, "Label_range_OL_WarnReturn")
        Me.Label_range_OL_WarnReturn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OL_WarnReturn.Name = "Label_range_OL_WarnReturn"
        '
        'Label_range_OL_Warn
        '
        resources.ApplyResources(Me.Label_range_OL_Warn, "Label_range_OL_Warn")
        Me.Label_range_OL_Warn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OL_Warn.Name = "Label_range_OL_Warn"
        '
        'TrackBar_OL_Warn
        '
        resources.ApplyResources(Me.TrackBar_OL_Warn, "TrackBar_OL_Warn")
        Me.TrackBar_OL_Warn.LargeChange = 1
        Me.TrackBar_OL_Warn.Maximum = 200
        Me.TrackBar_OL_Warn.Name = "TrackBar_OL_Warn"
        Me.TrackBar_OL_Warn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_OL_Warn
        '
        resources.ApplyResources(Me.Label_name_OL_Warn, "Label_name_OL_Warn")
        Me.Label_name_OL_Warn.Name = "Label_name_OL_Warn"
        '
        'Label_name_OL_WarnReturn
        '
        resources.ApplyResources(Me.Label_name_OL_WarnReturn, "Label_name_OL_WarnReturn")
        Me.Label_name_OL_WarnReturn.Name = "Label_name_OL_WarnReturn"
        '
        'Label_name_OL_WarnDelay
        '
        resources.ApplyResources(Me.Label_name_OL_WarnDelay, "Label_name_OL_WarnDelay")
        Me.Label_name_OL_WarnDelay.Name = "Label_name_OL_WarnDelay"
        '
        'Label_unit_OL_WarnDelay
        '
        resources.ApplyResources(Me.Label_unit_OL_WarnDelay, "Label_unit_OL_WarnDelay")
        Me.Label_unit_OL_WarnDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OL_WarnDelay.Name = "Label_unit_OL_WarnDelay"
        '
        'Label_unit_OL_WarnReturn
        '
        resources.ApplyResources(Me.Label_unit_OL_WarnReturn, "Label_unit_OL_WarnReturn")
        Me.Label_unit_OL_WarnReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OL_WarnReturn.Name = "Label_unit_OL_WarnReturn"
        '
        'Label_unit_OL_Warn
        '
        resources.ApplyResources(Me.Label_unit_OL_Warn, "Label_unit_OL_Warn")
        Me.Label_unit_OL_Warn.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OL_Warn.Name = "Label_unit_OL_Warn"
        '
        'TrackBar_transientDelay
        '
        resources.ApplyResources(Me.TrackBar_transientDelay, "TrackBar_transientDelay")
        Me.TrackBar_transientDelay.LargeChange = 1
        Me.TrackBar_transientDelay.Maximum = 300
        Me.TrackBar_transientDelay.Name = "TrackBar_transientDelay"
        Me.TrackBar_transientDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox_OL_Warn)
        Me.GroupBox4.Controls.Add(Me.Panel_OL_Warn)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'CheckBox_OL_Warn
        '
        resources.ApplyResources(Me.CheckBox_OL_Warn, "CheckBox_OL_Warn")
        Me.CheckBox_OL_Warn.Checked = True
        Me.CheckBox_OL_Warn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_OL_Warn.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_OL_Warn.Name = "CheckBox_OL_Warn"
        Me.CheckBox_OL_Warn.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TrackBar_ratedVolt)
        Me.GroupBox6.Controls.Add(Me.GroupBox_DC_Check_AC)
        Me.GroupBox6.Controls.Add(Me.Label_name_genPoles)
        Me.GroupBox6.Controls.Add(Me.ComboBox_GensType)
        Me.GroupBox6.Controls.Add(Me.Label_name_GensType)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown_transientDelay)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown_loadVolt)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown_ratedVolt)
        Me.GroupBox6.Controls.Add(Me.ComboBox_poles)
        Me.GroupBox6.Controls.Add(Me.Label_range_transientDelay)
        Me.GroupBox6.Controls.Add(Me.Label_value_transientDelay)
        Me.GroupBox6.Controls.Add(Me.Label_range_loadVolt)
        Me.GroupBox6.Controls.Add(Me.Label_value_loadVolt)
        Me.GroupBox6.Controls.Add(Me.Label_range_ratedVolt)
        Me.GroupBox6.Controls.Add(Me.Label_value_ratedVolt)
        Me.GroupBox6.Controls.Add(Me.TrackBar_transientDelay)
        Me.GroupBox6.Controls.Add(Me.Label_name_transientDelay)
        Me.GroupBox6.Controls.Add(Me.Label_name_loadVolt)
        Me.GroupBox6.Controls.Add(Me.Label_name_ratedVolt)
        Me.GroupBox6.Controls.Add(Me.Label_unit_transientDelay)
        Me.GroupBox6.Controls.Add(Me.Label_uint_loadVolt)
        Me.GroupBox6.Controls.Add(Me.Label_unit_ratedVolt)
        Me.GroupBox6.Controls.Add(Me.Panel_ratedFreq)
        Me.GroupBox6.Controls.Add(Me.Panel_loadFreq)
        Me.GroupBox6.Controls.Add(Me.TrackBar_loadVolt)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label_name_genPoles
        '
        resources.ApplyResources(Me.Label_name_genPoles, "Label_name_genPoles")
        Me.Label_name_genPoles.ForeColor = System.Drawing.Color.Black
        Me.Label_name_genPoles.Name = "Label_name_genPoles"
        '
        'CheckBox_DCgensetCheckACenable
        '
        resources.ApplyResources(Me.CheckBox_DCgensetCheckACenable, "CheckBox_DCgensetCheckACenable")
        Me.CheckBox_DCgensetCheckACenable.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_DCgensetCheckACenable.Name = "CheckBox_DCgensetCheckACenable"
        Me.CheckBox_DCgensetCheckACenable.UseVisualStyleBackColor = True
        '
        'ComboBox_GensType
        '
        Me.ComboBox_GensType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_GensType, "ComboBox_GensType")
        Me.ComboBox_GensType.FormattingEnabled = True
        Me.ComboBox_GensType.Name = "ComboBox_GensType"
        '
        'Label_name_GensType
        '
        resources.ApplyResources(Me.Label_name_GensType, "Label_name_GensType")
        Me.Label_name_GensType.ForeColor = System.Drawing.Color.Black
        Me.Label_name_GensType.Name = "Label_name_GensType"
        '
        'NumericUpDown_loadVolt
        '
        resources.ApplyResources(Me.NumericUpDown_loadVolt, "NumericUpDown_loadVolt")
        Me.NumericUpDown_loadVolt.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_loadVolt.Name = "NumericUpDown_loadVolt"
        '
        'Label_range_loadVolt
        '
        resources.ApplyResources(Me.Label_range_loadVolt, "Label_range_loadVolt")
        Me.Label_range_loadVolt.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_loadVolt.Name = "Label_range_loadVolt"
        '
        'Label_value_loadVolt
        '
        resources.ApplyResources(Me.Label_value_loadVolt, "Label_value_loadVolt")
        Me.Label_value_loadVolt.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_loadVolt.Name = "Label_value_loadVolt"
        '
        'Label_name_transientDelay
        '
        resources.ApplyResources(Me.Label_name_transientDelay, "Label_name_transientDelay")
        Me.Label_name_transientDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_transientDelay.Name = "Label_name_transientDelay"
        '
        'Label_name_loadVolt
        '
        resources.ApplyResources(Me.Label_name_loadVolt, "Label_name_loadVolt")
        Me.Label_name_loadVolt.ForeColor = System.Drawing.Color.Black
        Me.Label_name_loadVolt.Name = "Label_name_loadVolt"
        '
        'Label_name_ratedVolt
        '
        resources.ApplyResources(Me.Label_name_ratedVolt, "Label_name_ratedVolt")
        Me.Label_name_ratedVolt.ForeColor = System.Drawing.Color.Black
        Me.Label_name_ratedVolt.Name = "Label_name_ratedVolt"
        '
        'Label_unit_transientDelay
        '
        resources.ApplyResources(Me.Label_unit_transientDelay, "Label_unit_transientDelay")
        Me.Label_unit_transientDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_transientDelay.Name = "Label_unit_transientDelay"
        '
        'Label_uint_loadVolt
        '
        resources.ApplyResources(Me.Label_uint_loadVolt, "Label_uint_loadVolt")
        Me.Label_uint_loadVolt.ForeColor = System.Drawing.Color.Black
        Me.Label_uint_loadVolt.Name = "Label_uint_loadVolt"
        '
        'Label_unit_ratedVolt
        '
        resources.ApplyResources(Me.Label_unit_ratedVolt, "Label_unit_ratedVolt")
        Me.Label_unit_ratedVolt.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_ratedVolt.Name = "Label_unit_ratedVolt"
        '
        'Panel_ratedFreq
        '
        Me.Panel_ratedFreq.Controls.Add(Me.NumericUpDown_ratedFreq)
        Me.Panel_ratedFreq.Controls.Add(Me.Label_range_ratedFreq)
        Me.Panel_ratedFreq.Controls.Add(Me.Label_value_ratedFreq)
        Me.Panel_ratedFreq.Controls.Add(Me.Label_name_ratedFreq)
        Me.Panel_ratedFreq.Controls.Add(Me.Label_unit_ratedFreq)
        Me.Panel_ratedFreq.Controls.Add(Me.TrackBar_ratedFreq)
        resources.ApplyResources(Me.Panel_ratedFreq, "Panel_ratedFreq")
        Me.Panel_ratedFreq.Name = "Panel_ratedFreq"
        '
        'NumericUpDown_ratedFreq
        '
        Me.NumericUpDown_ratedFreq.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_ratedFreq, "NumericUpDown_ratedFreq")
        Me.NumericUpDown_ratedFreq.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_ratedFreq.Maximum = New Decimal(New Integer() {6000, 0, 0, 65536})
        Me.NumericUpDown_ratedFreq.Name = "NumericUpDown_ratedFreq"
        '
        'Label_range_ratedFreq
        '
        resources.ApplyResources(Me.Label_range_ratedFreq, "Label_range_ratedFreq")
        Me.Label_range_ratedFreq.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_ratedFreq.Name = "Label_range_ratedFreq"
        '
        'Label_value_ratedFreq
        '
        resources.ApplyResources(Me.Label_value_ratedFreq, "Label_value_ratedFreq")
        Me.Label_value_ratedFreq.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_ratedFreq.Name = "Label_value_ratedFreq"
        '
        'Label_name_ratedFreq
        '
        resources.ApplyResources(Me.Label_name_ratedFreq, "Label_name_ratedFreq")
        Me.Label_name_ratedFreq.ForeColor = System.Drawing.Color.Black
        Me.Label_name_ratedFreq.Name = "Label_name_ratedFreq"
        '
        'Label_unit_ratedFreq
        '
        resources.ApplyResources(Me.Label_unit_ratedFreq, "Label_unit_ratedFreq")
        Me.Label_unit_ratedFreq.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_ratedFreq.Name = "Label_unit_ratedFreq"
        '
        'TrackBar_ratedFreq
        '
        resources.ApplyResources(Me.TrackBar_ratedFreq, "TrackBar_ratedFreq")
        Me.TrackBar_ratedFreq.LargeChange = 1
        Me.TrackBar_ratedFreq.Maximum = 6000
        Me.TrackBar_ratedFreq.Minimum = 100
        Me.TrackBar_ratedFreq.Name = "TrackBar_ratedFreq"
        Me.TrackBar_ratedFreq.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_ratedFreq.Value = 100
        Me.NumericUpDown_ratedFreq.Minimum = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.NumericUpDown_ratedFreq.Value = New Decimal(New Integer() {100, 0, 0, 65536})
        '
        'TrackBar_ratedVolt
        '
        resources.ApplyResources(Me.TrackBar_ratedVolt, "TrackBar_ratedVolt")
        Me.TrackBar_ratedVolt.LargeChange = 1
        Me.TrackBar_ratedVolt.Maximum = 1000
        Me.TrackBar_ratedVolt.Minimum = 10
        Me.TrackBar_ratedVolt.Name = "TrackBar_ratedVolt"
        Me.TrackBar_ratedVolt.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_ratedVolt.Value = 10
        '
        'Panel_loadFreq
        '
        Me.Panel_loadFreq.Controls.Add(Me.NumericUpDown_loadFreq)
        Me.Panel_loadFreq.Controls.Add(Me.Label_range_loadFreq)
        Me.Panel_loadFreq.Controls.Add(Me.Label_value_loadFreq)
        Me.Panel_loadFreq.Controls.Add(Me.Label_name_loadFreq)
        Me.Panel_loadFreq.Controls.Add(Me.Label_unit_loadFreq)
        Me.Panel_loadFreq.Controls.Add(Me.TrackBar_loadFreq)
        resources.ApplyResources(Me.Panel_loadFreq, "Panel_loadFreq")
        Me.Panel_loadFreq.Name = "Panel_loadFreq"
        '
        'Label_name_loadFreq
        '
        resources.ApplyResources(Me.Label_name_loadFreq, "Label_name_loadFreq")
        Me.Label_name_loadFreq.ForeColor = System.Drawing.Color.Black
        Me.Label_name_loadFreq.Name = "Label_name_loadFreq"
        '
        'Label_unit_loadFreq
        '
        resources.ApplyResources(Me.Label_unit_loadFreq, "Label_unit_loadFreq")
        Me.Label_unit_loadFreq.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_loadFreq.Name = "Label_unit_loadFreq"
        '
        'TrackBar_loadFreq
        '
        resources.ApplyResources(Me.TrackBar_loadFreq, "TrackBar_loadFreq")
        Me.TrackBar_loadFreq.LargeChange = 1
        Me.TrackBar_loadFreq.Maximum = 200
        Me.TrackBar_loadFreq.Name = "TrackBar_loadFreq"
        Me.TrackBar_loadFreq.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar_loadVolt
        '
        resources.ApplyResources(Me.TrackBar_loadVolt, "TrackBar_loadVolt")
        Me.TrackBar_loadVolt.LargeChange = 1
        Me.TrackBar_loadVolt.Maximum = 200
        Me.TrackBar_loadVolt.Name = "TrackBar_loadVolt"
        Me.TrackBar_loadVolt.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CheckBox_UL_Shutdown
        '
        resources.ApplyResources(Me.CheckBox_UL_Shutdown, "CheckBox_UL_Shutdown")
        Me.CheckBox_UL_Shutdown.Checked = True
        Me.CheckBox_UL_Shutdown.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_UL_Shutdown.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_UL_Shutdown.Name = "CheckBox_UL_Shutdown"
        Me.CheckBox_UL_Shutdown.UseVisualStyleBackColor = True
        '
        'Panel_GensOpt
        '
        Me.Panel_GensOpt.Controls.Add(Me.GroupBox6)
        Me.Panel_GensOpt.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.Panel_GensOpt, "Panel_GensOpt")
        Me.Panel_GensOpt.Name = "Panel_GensOpt"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel_PT)
        Me.GroupBox1.Controls.Add(Me.CheckBox_PT)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Panel_PT
        '
        Me.Panel_PT.Controls.Add(Me.Label_range_PT_secondary)
        Me.Panel_PT.Controls.Add(Me.Label_value_PT_secondary)
        Me.Panel_PT.Controls.Add(Me.Label_range_PT_primary)
        Me.Panel_PT.Controls.Add(Me.Label_value_PT_primary)
        Me.Panel_PT.Controls.Add(Me.NumericUpDown_PT_secondary)
        Me.Panel_PT.Controls.Add(Me.NumericUpDown_PT_primary)
        Me.Panel_PT.Controls.Add(Me.TrackBar_PT_secondary)
        Me.Panel_PT.Controls.Add(Me.TrackBar_PT_primary)
        Me.Panel_PT.Controls.Add(Me.Label_name_PT_secondary)
        Me.Panel_PT.Controls.Add(Me.Label_name_PT_primary)
        Me.Panel_PT.Controls.Add(Me.Label_unit_PT_secondary)
        Me.Panel_PT.Controls.Add(Me.Label_unit_PT_primary)
        resources.ApplyResources(Me.Panel_PT, "Panel_PT")
        Me.Panel_PT.Name = "Panel_PT"
        '
        'Label_range_PT_secondary
        '
        resources.ApplyResources(Me.Label_range_PT_secondary, "Label_range_PT_secondary")
        Me.Label_range_PT_secondary.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_PT_secondary.Name = "Label_range_PT_secondary"
        '
        'Label_value_PT_secondary
        '
        resources.ApplyResources(Me.Label_value_PT_secondary, "Label_value_PT_secondary")
        Me.Label_value_PT_secondary.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_PT_secondary.Name = "Label_value_PT_secondary"
        '
        'Label_range_PT_primary
        '
        resources.ApplyResources(Me.Label_range_PT_primary, "Label_range_PT_primary")
        Me.Label_range_PT_primary.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_PT_primary.Name = "Label_range_PT_primary"
        '
        'Label_value_PT_primary
        '
        resources.ApplyResources(Me.Label_value_PT_primary, "Label_value_PT_primary")
        Me.Label_value_PT_primary.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_PT_primary.Name = "Label_value_PT_primary"
        '
        'NumericUpDown_PT_secondary
        '
        resources.ApplyResources(Me.NumericUpDown_PT_secondary, "NumericUpDown_PT_secondary")
        Me.NumericUpDown_PT_secondary.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_PT_secondary.Name = "NumericUpDown_PT_secondary"
        '
        'NumericUpDown_PT_primary
        '
        resources.ApplyResources(Me.NumericUpDown_PT_primary, "NumericUpDown_PT_primary")
        Me.NumericUpDown_PT_primary.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_PT_primary.Name = "NumericUpDown_PT_primary"
        '
        'TrackBar_PT_secondary
        '
        resources.ApplyResources(Me.TrackBar_PT_secondary, "TrackBar_PT_secondary")
        Me.TrackBar_PT_secondary.LargeChange = 1
        Me.TrackBar_PT_secondary.Maximum = 1000
        Me.TrackBar_PT_secondary.Minimum = 10
        Me.TrackBar_PT_secondary.Name = "TrackBar_PT_secondary"
        Me.TrackBar_PT_secondary.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_PT_secondary.Value = 30
        Me.NumericUpDown_PT_secondary.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_PT_secondary.Value = New Decimal(New Integer() {111, 0, 0, 0})
        '
        'TrackBar_PT_primary
        '
        resources.ApplyResources(Me.TrackBar_PT_primary, "TrackBar_PT_primary")
        Me.TrackBar_PT_primary.LargeChange = 1
        Me.TrackBar_PT_primary.Maximum = 1000
        Me.TrackBar_PT_primary.Minimum = 10
        Me.TrackBar_PT_primary.Name = "TrackBar_PT_primary"
        Me.TrackBar_PT_primary.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_PT_primary.Value = 30
        Me.NumericUpDown_PT_primary.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_PT_primary.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'Label_name_PT_secondary
        '
        resources.ApplyResources(Me.Label_name_PT_secondary, "Label_name_PT_secondary")
        Me.Label_name_PT_secondary.Name = "Label_name_PT_secondary"
        '
        'Label_name_PT_primary
        '
        resources.ApplyResources(Me.Label_name_PT_primary, "Label_name_PT_primary")
        Me.Label_name_PT_primary.Name = "Label_name_PT_primary"
        '
        'Label_unit_PT_secondary
        '
        resources.ApplyResources(Me.Label_unit_PT_secondary, "Label_unit_PT_secondary")
        Me.Label_unit_PT_secondary.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_PT_secondary.Name = "Label_unit_PT_secondary"
        '
        'Label_unit_PT_primary
        '
        resources.ApplyResources(Me.Label_unit_PT_primary, "Label_unit_PT_primary")
        Me.Label_unit_PT_primary.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_PT_primary.Name = "Label_unit_PT_primary"
        '
        'CheckBox_PT
        '
        resources.ApplyResources(Me.CheckBox_PT, "CheckBox_PT")
        Me.CheckBox_PT.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_PT.Name = "CheckBox_PT"
        Me.CheckBox_PT.UseVisualStyleBackColor = True
        '
        'Label_unit_UL_Shutdown
        '
        resources.ApplyResources(Me.Label_unit_UL_Shutdown, "Label_unit_UL_Shutdown")
        Me.Label_unit_UL_Shutdown.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_UL_Shutdown.Name = "Label_unit_UL_Shutdown"
        '
        'Label_unit_UL_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_unit_UL_ShutdownDelay, "Label_unit_UL_ShutdownDelay")
        Me.Label_unit_UL_ShutdownDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_UL_ShutdownDelay.Name = "Label_unit_UL_ShutdownDelay"
        '
        'Label_value_UL_WarnReturn
        '
        resources.ApplyResources(Me.Label_value_UL_WarnReturn, "Label_value_UL_WarnReturn")
        Me.Label_value_UL_WarnReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_UL_WarnReturn.Name = "Label_value_UL_WarnReturn"
        '
        'Label_name_UF_Shutdown
        '
        resources.ApplyResources(Me.Label_name_UF_Shutdown, "Label_name_UF_Shutdown")
        Me.Label_name_UF_Shutdown.Name = "Label_name_UF_Shutdown"
        '
        'Label_value_UL_Warn
        '
        resources.ApplyResources(Me.Label_value_UL_Warn, "Label_value_UL_Warn")
        Me.Label_value_UL_Warn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_UL_Warn.Name = "Label_value_UL_Warn"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBox_OL_Shutdown)
        Me.GroupBox9.Controls.Add(Me.Panel_OL_Shutdown)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'CheckBox_OL_Shutdown
        '
        resources.ApplyResources(Me.CheckBox_OL_Shutdown, "CheckBox_OL_Shutdown")
        Me.CheckBox_OL_Shutdown.Checked = True
        Me.CheckBox_OL_Shutdown.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_OL_Shutdown.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_OL_Shutdown.Name = "CheckBox_OL_Shutdown"
        Me.CheckBox_OL_Shutdown.UseVisualStyleBackColor = True
        '
        'Panel_OL_Shutdown
        '
        Me.Panel_OL_Shutdown.Controls.Add(Me.Label_value_OL_ShutdownDelay)
        Me.Panel_OL_Shutdown.Controls.Add(Me.Label_value_OL_Shutdown)
        Me.Panel_OL_Shutdown.Controls.Add(Me.Label_range_OL_ShutdownDelay)
        Me.Panel_OL_Shutdown.Controls.Add(Me.Label_range_OL_Shutdown)
        Me.Panel_OL_Shutdown.Controls.Add(Me.NumericUpDown_OL_ShutdownDelay)
        Me.Panel_OL_Shutdown.Controls.Add(Me.NumericUpDown_OL_Shutdown)
        Me.Panel_OL_Shutdown.Controls.Add(Me.TrackBar_OL_ShutdownDelay)
        Me.Panel_OL_Shutdown.Controls.Add(Me.TrackBar_OL_Shutdown)
        Me.Panel_OL_Shutdown.Controls.Add(Me.Label_name_OL_ShutdownDelay)
        Me.Panel_OL_Shutdown.Controls.Add(Me.Label_name_OL_Shutdown)
        Me.Panel_OL_Shutdown.Controls.Add(Me.Label_unit_OL_ShutdownDelay)
        Me.Panel_OL_Shutdown.Controls.Add(Me.Label_unit_OL_Shutdown)
        resources.ApplyResources(Me.Panel_OL_Shutdown, "Panel_OL_Shutdown")
        Me.Panel_OL_Shutdown.Name = "Panel_OL_Shutdown"
        '
        'Label_value_OL_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_value_OL_ShutdownDelay, "Label_value_OL_ShutdownDelay")
        Me.Label_value_OL_ShutdownDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OL_ShutdownDelay.Name = "Label_value_OL_ShutdownDelay"
        '
        'Label_value_OL_Shutdown
        '
        resources.ApplyResources(Me.Label_value_OL_Shutdown, "Label_value_OL_Shutdown")
        Me.Label_value_OL_Shutdown.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OL_Shutdown.Name = "Label_value_OL_Shutdown"
        '
        'Label_range_OL_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_range_OL_ShutdownDelay, "Label_range_OL_ShutdownDelay")
        Me.Label_range_OL_ShutdownDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OL_ShutdownDelay.Name = "Label_range_OL_ShutdownDelay"
        '
        'Label_range_OL_Shutdown
        '
        resources.ApplyResources(Me.Label_range_OL_Shutdown, "Label_range_OL_Shutdown")
        Me.Label_range_OL_Shutdown.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OL_Shutdown.Name = "Label_range_OL_Shutdown"
        '
        'NumericUpDown_OL_ShutdownDelay
        '
        resources.ApplyResources(Me.NumericUpDown_OL_ShutdownDelay, "NumericUpDown_OL_ShutdownDelay")
        Me.NumericUpDown_OL_ShutdownDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_OL_ShutdownDelay.Name = "NumericUpDown_OL_ShutdownDelay"
        '
        'NumericUpDown_OL_Shutdown
        '
        resources.ApplyResources(Me.NumericUpDown_OL_Shutdown, "NumericUpDown_OL_Shutdown")
        Me.NumericUpDown_OL_Shutdown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_OL_Shutdown.Name = "NumericUpDown_OL_Shutdown"
        '
        'TrackBar_OL_ShutdownDelay
        '
        resources.ApplyResources(Me.TrackBar_OL_ShutdownDelay, "TrackBar_OL_ShutdownDelay")
        Me.TrackBar_OL_ShutdownDelay.LargeChange = 1
        Me.TrackBar_OL_ShutdownDelay.Maximum = 3600
        Me.TrackBar_OL_ShutdownDelay.Name = "TrackBar_OL_ShutdownDelay"
        Me.TrackBar_OL_ShutdownDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar_OL_Shutdown
        '
        resources.ApplyResources(Me.TrackBar_OL_Shutdown, "TrackBar_OL_Shutdown")
        Me.TrackBar_OL_Shutdown.LargeChange = 1
        Me.TrackBar_OL_Shutdown.Maximum = 200
        Me.TrackBar_OL_Shutdown.Name = "TrackBar_OL_Shutdown"
        Me.TrackBar_OL_Shutdown.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_OL_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_name_OL_ShutdownDelay, "Label_name_OL_ShutdownDelay")
        Me.Label_name_OL_ShutdownDelay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_OL_ShutdownDelay.Name = "Label_name_OL_ShutdownDelay"
        '
        'Label_name_OL_Shutdown
        '
        resources.ApplyResources(Me.Label_name_OL_Shutdown, "Label_name_OL_Shutdown")
        Me.Label_name_OL_Shutdown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_OL_Shutdown.Name = "Label_name_OL_Shutdown"
        '
        'Label_unit_OL_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_unit_OL_ShutdownDelay, "Label_unit_OL_ShutdownDelay")
        Me.Label_unit_OL_ShutdownDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OL_ShutdownDelay.Name = "Label_unit_OL_ShutdownDelay"
        '
        'Label_unit_OL_Shutdown
        '
        resources.ApplyResources(Me.Label_unit_OL_Shutdown, "Label_unit_OL_Shutdown")
        Me.Label_unit_OL_Shutdown.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OL_Shutdown.Name = "Label_unit_OL_Shutdown"
        '
        'Panel_UnderOverLimit_Protect
        '
        Me.Panel_UnderOverLimit_Protect.Controls.Add(Me.GroupBox9)
        Me.Panel_UnderOverLimit_Protect.Controls.Add(Me.GroupBox10)
        Me.Panel_UnderOverLimit_Protect.Controls.Add(Me.GroupBox4)
        Me.Panel_UnderOverLimit_Protect.Controls.Add(Me.GroupBox5)
        resources.ApplyResources(Me.Panel_UnderOverLimit_Protect, "Panel_UnderOverLimit_Protect")
        Me.Panel_UnderOverLimit_Protect.Name = "Panel_UnderOverLimit_Protect"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Panel_UL_Shutdown)
        Me.GroupBox10.Controls.Add(Me.CheckBox_UL_Shutdown)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'Panel_UL_Shutdown
        '
        Me.Panel_UL_Shutdown.Controls.Add(Me.Label_value_UL_Shutdown)
        Me.Panel_UL_Shutdown.Controls.Add(Me.Label_value_UL_ShutdownDelay)
        Me.Panel_UL_Shutdown.Controls.Add(Me.TrackBar_UL_ShutdownDelay)
        Me.Panel_UL_Shutdown.Controls.Add(Me.Label_range_UL_Shutdown)
        Me.Panel_UL_Shutdown.Controls.Add(Me.NumericUpDown_UL_ShutdownDelay)
        Me.Panel_UL_Shutdown.Controls.Add(Me.NumericUpDown_UL_Shutdown)
        Me.Panel_UL_Shutdown.Controls.Add(Me.Label_range_UL_ShutdownDelay)
        Me.Panel_UL_Shutdown.Controls.Add(Me.TrackBar_UL_Shutdown)
        Me.Panel_UL_Shutdown.Controls.Add(Me.Label_name_UL_ShutdownDelay)
        Me.Panel_UL_Shutdown.Controls.Add(Me.Label_name_UF_Shutdown)
        Me.Panel_UL_Shutdown.Controls.Add(Me.Label_unit_UL_ShutdownDelay)
        Me.Panel_UL_Shutdown.Controls.Add(Me.Label_unit_UL_Shutdown)
        resources.ApplyResources(Me.Panel_UL_Shutdown, "Panel_UL_Shutdown")
        Me.Panel_UL_Shutdown.Name = "Panel_UL_Shutdown"
        '
        'Label_value_UL_Shutdown
        '
        resources.ApplyResources(Me.Label_value_UL_Shutdown, "Label_value_UL_Shutdown")
        Me.Label_value_UL_Shutdown.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_UL_Shutdown.Name = "Label_value_UL_Shutdown"
        '
        'Label_value_UL_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_value_UL_ShutdownDelay, "Label_value_UL_ShutdownDelay")
        Me.Label_value_UL_ShutdownDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_UL_ShutdownDelay.Name = "Label_value_UL_ShutdownDelay"
        '
        'TrackBar_UL_ShutdownDelay
        '
        resources.ApplyResources(Me.TrackBar_UL_ShutdownDelay, "TrackBar_UL_ShutdownDelay")
        Me.TrackBar_UL_ShutdownDelay.LargeChange = 1
        Me.TrackBar_UL_ShutdownDelay.Maximum = 3600
        Me.TrackBar_UL_ShutdownDelay.Name = "TrackBar_UL_ShutdownDelay"
        Me.TrackBar_UL_ShutdownDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_range_UL_Shutdown
        '
        resources.ApplyResources(Me.Label_range_UL_Shutdown, "Label_range_UL_Shutdown")
        Me.Label_range_UL_Shutdown.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_UL_Shutdown.Name = "Label_range_UL_Shutdown"
        '
        'NumericUpDown_UL_ShutdownDelay
        '
        resources.ApplyResources(Me.NumericUpDown_UL_ShutdownDelay, "NumericUpDown_UL_ShutdownDelay")
        Me.NumericUpDown_UL_ShutdownDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_UL_ShutdownDelay.Name = "NumericUpDown_UL_ShutdownDelay"
        '
        'NumericUpDown_UL_Shutdown
        '
        resources.ApplyResources(Me.NumericUpDown_UL_Shutdown, "NumericUpDown_UL_Shutdown")
        Me.NumericUpDown_UL_Shutdown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_UL_Shutdown.Name = "NumericUpDown_UL_Shutdown"
        '
        'Label_range_UL_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_range_UL_ShutdownDelay, "Label_range_UL_ShutdownDelay")
        Me.Label_range_UL_ShutdownDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_UL_ShutdownDelay.Name = "Label_range_UL_ShutdownDelay"
        '
        'TrackBar_UL_Shutdown
        '
        resources.ApplyResources(Me.TrackBar_UL_Shutdown, "TrackBar_UL_Shutdown")
        Me.TrackBar_UL_Shutdown.LargeChange = 1
        Me.TrackBar_UL_Shutdown.Maximum = 200
        Me.TrackBar_UL_Shutdown.Name = "TrackBar_UL_Shutdown"
        Me.TrackBar_UL_Shutdown.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_UL_ShutdownDelay
        '
        resources.ApplyResources(Me.Label_name_UL_ShutdownDelay, "Label_name_UL_ShutdownDelay")
        Me.Label_name_UL_ShutdownDelay.Name = "Label_name_UL_ShutdownDelay"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Panel_UL_Warn)
        Me.GroupBox5.Controls.Add(Me.CheckBox_UL_Warn)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Panel_UL_Warn
        '
        Me.Panel_UL_Warn.Controls.Add(Me.Label_value_UL_WarnReturn)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_value_UL_Warn)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_value_UL_WarnDelay)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_range_UL_WarnReturn)
        Me.Panel_UL_Warn.Controls.Add(Me.NumericUpDown_UL_WarnDelay)
        Me.Panel_UL_Warn.Controls.Add(Me.NumericUpDown_UL_WarnReturn)
        Me.Panel_UL_Warn.Controls.Add(Me.NumericUpDown_UL_Warn)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_range_UL_Warn)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_range_UL_WarnDelay)
        Me.Panel_UL_Warn.Controls.Add(Me.TrackBar_UL_WarnDelay)
        Me.Panel_UL_Warn.Controls.Add(Me.TrackBar_UL_WarnReturn)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_name_UL_Warn)
        Me.Panel_UL_Warn.Controls.Add(Me.TrackBar_UL_Warn)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_name_UL_WarnReturn)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_name_UL_WarnDelay)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_unit_UL_WarnDelay)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_unit_UL_WarnReturn)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_unit_UL_Warn)
        resources.ApplyResources(Me.Panel_UL_Warn, "Panel_UL_Warn")
        Me.Panel_UL_Warn.Name = "Panel_UL_Warn"
        '
        'Label_value_UL_WarnDelay
        '
        resources.ApplyResources(Me.Label_value_UL_WarnDelay, "Label_value_UL_WarnDelay")
        Me.Label_value_UL_WarnDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_UL_WarnDelay.Name = "Label_value_UL_WarnDelay"
        '
        'Label_range_UL_WarnReturn
        '
        resources.ApplyResources(Me.Label_range_UL_WarnReturn, "Label_range_UL_WarnReturn")
        Me.Label_range_UL_WarnReturn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_UL_WarnReturn.Name = "Label_range_UL_WarnReturn"
        '
        'NumericUpDown_UL_WarnDelay
        '
        resources.ApplyResources(Me.NumericUpDown_UL_WarnDelay, "NumericUpDown_UL_WarnDelay")
        Me.NumericUpDown_UL_WarnDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_UL_WarnDelay.Name = "NumericUpDown_UL_WarnDelay"
        '
        'NumericUpDown_UL_WarnReturn
        '
        resources.ApplyResources(Me.NumericUpDown_UL_WarnReturn, "NumericUpDown_UL_WarnReturn")
        Me.NumericUpDown_UL_WarnReturn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_UL_WarnReturn.Name = "NumericUpDown_UL_WarnReturn"
        '
        'NumericUpDown_UL_Warn
        '
        resources.ApplyResources(Me.NumericUpDown_UL_Warn, "NumericUpDown_UL_Warn")
        Me.NumericUpDown_UL_Warn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_UL_Warn.Name = "NumericUpDown_UL_Warn"
        '
        'Label_range_UL_Warn
        '
        resources.ApplyResources(Me.Label_range_UL_Warn, "Label_range_UL_Warn")
        Me.Label_range_UL_Warn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_UL_Warn.Name = "Label_range_UL_Warn"
        '
        'Label_range_UL_WarnDelay
        '
        resources.ApplyResources(Me.Label_range_UL_WarnDelay, "Label_range_UL_WarnDelay")
        Me.Label_range_UL_WarnDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_UL_WarnDelay.Name = "Label_range_UL_WarnDelay"
        '
        'TrackBar_UL_WarnDelay
        '
        resources.ApplyResources(Me.TrackBar_UL_WarnDelay, "TrackBar_UL_WarnDelay")
        Me.TrackBar_UL_WarnDelay.LargeChange = 1
        Me.TrackBar_UL_WarnDelay.Maximum = 3600
        Me.TrackBar_UL_WarnDelay.Name = "TrackBar_UL_WarnDelay"
        Me.TrackBar_UL_WarnDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar_UL_WarnReturn
        '
        resources.ApplyResources(Me.TrackBar_UL_WarnReturn, "TrackBar_UL_WarnReturn")
        Me.TrackBar_UL_WarnReturn.LargeChange = 1
        Me.TrackBar_UL_WarnReturn.Maximum = 200
        Me.TrackBar_UL_WarnReturn.Name = "TrackBar_UL_WarnReturn"
        Me.TrackBar_UL_WarnReturn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_UL_Warn
        '
        resources.ApplyResources(Me.Label_name_UL_Warn, "Label_name_UL_Warn")
        Me.Label_name_UL_Warn.Name = "Label_name_UL_Warn"
        '
        'TrackBar_UL_Warn
        '
        resources.ApplyResources(Me.TrackBar_UL_Warn, "TrackBar_UL_Warn")
        Me.TrackBar_UL_Warn.LargeChange = 1
        Me.TrackBar_UL_Warn.Maximum = 200
        Me.TrackBar_UL_Warn.Name = "TrackBar_UL_Warn"
        Me.TrackBar_UL_Warn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_UL_WarnReturn
        '
        resources.ApplyResources(Me.Label_name_UL_WarnReturn, "Label_name_UL_WarnReturn")
        Me.Label_name_UL_WarnReturn.Name = "Label_name_UL_WarnReturn"
        '
        'Label_name_UL_WarnDelay
        '
        resources.ApplyResources(Me.Label_name_UL_WarnDelay, "Label_name_UL_WarnDelay")
        Me.Label_name_UL_WarnDelay.Name = "Label_name_UL_WarnDelay"
        '
        'Label_unit_UL_WarnDelay
        '
        resources.ApplyResources(Me.Label_unit_UL_WarnDelay, "Label_unit_UL_WarnDelay")
        Me.Label_unit_UL_WarnDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_UL_WarnDelay.Name = "Label_unit_UL_WarnDelay"
        '
        'Label_unit_UL_WarnReturn
        '
        resources.ApplyResources(Me.Label_unit_UL_WarnReturn, "Label_unit_UL_WarnReturn")
        Me.Label_unit_UL_WarnReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_UL_WarnReturn.Name = "Label_unit_UL_WarnReturn"
        '
        'Label_unit_UL_Warn
        '
        resources.ApplyResources(Me.Label_unit_UL_Warn, "Label_unit_UL_Warn")
        Me.Label_unit_UL_Warn.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_UL_Warn.Name = "Label_unit_UL_Warn"
        '
        'CheckBox_UL_Warn
        '
        resources.ApplyResources(Me.CheckBox_UL_Warn, "CheckBox_UL_Warn")
        Me.CheckBox_UL_Warn.Checked = True
        Me.CheckBox_UL_Warn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_UL_Warn.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_UL_Warn.Name = "CheckBox_UL_Warn"
        Me.CheckBox_UL_Warn.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Controls.Add(Me.Panel_UnderOverLimit_Protect)
        Me.Panel8.Controls.Add(Me.Panel_GensOpt)
        Me.Panel8.Name = "Panel8"
        '
        'ComboBox_DCgenset_AC_system
        '
        Me.ComboBox_DCgenset_AC_system.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_DCgenset_AC_system, "ComboBox_DCgenset_AC_system")
        Me.ComboBox_DCgenset_AC_system.FormattingEnabled = True
        Me.ComboBox_DCgenset_AC_system.Name = "ComboBox_DCgenset_AC_system"
        '
        'GroupBox_DC_Check_AC
        '
        Me.GroupBox_DC_Check_AC.Controls.Add(Me.CheckBox_DCgensetCheckACenable)
        Me.GroupBox_DC_Check_AC.Controls.Add(Me.ComboBox_DCgenset_AC_system)
        resources.ApplyResources(Me.GroupBox_DC_Check_AC, "GroupBox_DC_Check_AC")
        Me.GroupBox_DC_Check_AC.Name = "GroupBox_DC_Check_AC"
        Me.GroupBox_DC_Check_AC.TabStop = False
        '
        'Frm_Gens
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel8)
        Me.Name = "Frm_Gens"
        CType(Me.NumericUpDown_transientDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_loadFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_ratedVolt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_OL_Warn.ResumeLayout(False)
        Me.Panel_OL_Warn.PerformLayout()
        CType(Me.TrackBar_OL_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_OL_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_OL_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_OL_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OL_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OL_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_transientDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.NumericUpDown_loadVolt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ratedFreq.ResumeLayout(False)
        Me.Panel_ratedFreq.PerformLayout()
        CType(Me.NumericUpDown_ratedFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ratedFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ratedVolt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_loadFreq.ResumeLayout(False)
        Me.Panel_loadFreq.PerformLayout()
        CType(Me.TrackBar_loadFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_loadVolt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_GensOpt.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel_PT.ResumeLayout(False)
        Me.Panel_PT.PerformLayout()
        CType(Me.NumericUpDown_PT_secondary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_PT_primary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_PT_secondary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_PT_primary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel_OL_Shutdown.ResumeLayout(False)
        Me.Panel_OL_Shutdown.PerformLayout()
        CType(Me.NumericUpDown_OL_ShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_OL_Shutdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OL_ShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OL_Shutdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_UnderOverLimit_Protect.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel_UL_Shutdown.ResumeLayout(False)
        Me.Panel_UL_Shutdown.PerformLayout()
        CType(Me.TrackBar_UL_ShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_UL_ShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_UL_Shutdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_UL_Shutdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel_UL_Warn.ResumeLayout(False)
        Me.Panel_UL_Warn.PerformLayout()
        CType(Me.NumericUpDown_UL_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_UL_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_UL_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_UL_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_UL_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_UL_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox_DC_Check_AC.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
