Partial Class Frm_Sensor1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Sensor1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel_warnSet = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.CheckBox_upperLimitWarn = New System.Windows.Forms.CheckBox
        Me.Panel_upperLimitWarn = New System.Windows.Forms.Panel
        Me.NumericUpDown_upperLimitWarnDelay = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_upperLimitWarnReturn = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_upperLimitWarn_setVal = New System.Windows.Forms.NumericUpDown
        Me.Label_range_upperLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_value_upperLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_range_upperLimitWarnDelay = New System.Windows.Forms.Label
        Me.Label_value_upperLimitWarnDelay = New System.Windows.Forms.Label
        Me.Label_range_upperLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_value_upperLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_unit_upperLimitWarnDelay = New System.Windows.Forms.Label
        Me.TrackBar_upperLimitWarnDelay = New System.Windows.Forms.TrackBar
        Me.Label_unit_upperLimitWarnReturn = New System.Windows.Forms.Label
        Me.TrackBar_upperLimitWarnReturn = New System.Windows.Forms.TrackBar
        Me.Label_unit_upperLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_name_upperLimitWarn_setVal = New System.Windows.Forms.Label
        Me.TrackBar_upperLimitWarn_setVal = New System.Windows.Forms.TrackBar
        Me.Label_name_upperLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_name_upperLimitWarnDelay = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox_lowerLimitWarn = New System.Windows.Forms.CheckBox
        Me.Panel_lowerLimitWarn = New System.Windows.Forms.Panel
        Me.NumericUpDown_lowerLimitWarnDelay = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_lowerLimitWarnReturn = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_lowerLimitWarn_setVal = New System.Windows.Forms.NumericUpDown
        Me.Label_range_lowerLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_value_lowerLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_range_lowerLimitWarnDelay = New System.Windows.Forms.Label
        Me.Label_value_lowerLimitWarnDelay = New System.Windows.Forms.Label
        Me.Label_range_lowerLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_value_lowerLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_unit_lowerLimitWarnDelay = New System.Windows.Forms.Label
        Me.TrackBar_lowerLimitWarnDelay = New System.Windows.Forms.TrackBar
        Me.Label_unit_lowerLimitWarnReturn = New System.Windows.Forms.Label
        Me.TrackBar_lowerLimitWarnReturn = New System.Windows.Forms.TrackBar
        Me.Label_unit_lowerLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_name_lowerLimitWarn_setVal = New System.Windows.Forms.Label
        Me.TrackBar_lowerLimitWarn_setVal = New System.Windows.Forms.TrackBar
        Me.Label_name_lowerLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_name_lowerLimitWarnDelay = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CheckBox_lowerLimitShutdown = New System.Windows.Forms.CheckBox
        Me.Panel_lowerLimitShutdown = New System.Windows.Forms.Panel
        Me.NumericUpDown_lowerLimitShutdownDelay = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_lowerLimitShutdown_setVal = New System.Windows.Forms.NumericUpDown
        Me.Label_range_lowerLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_value_lowerLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_range_lowerLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.Label_value_lowerLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.TrackBar_lowerLimitShutdownDelay = New System.Windows.Forms.TrackBar
        Me.TrackBar_lowerLimitShutdown_setVal = New System.Windows.Forms.TrackBar
        Me.Label_name_lowerLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.Label_unit_lowerLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_name_lowerLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_unit_lowerLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox_upperLimitShutdown = New System.Windows.Forms.CheckBox
        Me.Panel_upperLimitShutdown = New System.Windows.Forms.Panel
        Me.NumericUpDown_upperLimitShutdownDelay = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_upperLimitShutdown_setVal = New System.Windows.Forms.NumericUpDown
        Me.Label_range_upperLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_value_upperLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_range_upperLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.Label_value_upperLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.TrackBar_upperLimitShutdownDelay = New System.Windows.Forms.TrackBar
        Me.TrackBar_upperLimitShutdown_setVal = New System.Windows.Forms.TrackBar
        Me.Label_name_upperLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.Label_unit_upperLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_name_upperLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_unit_upperLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Panel_sensorSet = New System.Windows.Forms.Panel
        Me.Panel_openAction = New System.Windows.Forms.Panel
        Me.Label_name_openAction = New System.Windows.Forms.Label
        Me.ComboBox_openAction = New System.Windows.Forms.ComboBox
        Me.Panel_unit = New System.Windows.Forms.Panel
        Me.Label_name_displayUnit = New System.Windows.Forms.Label
        Me.ComboBox_displayUnit = New System.Windows.Forms.ComboBox
        Me.Panel_warnSpeed = New System.Windows.Forms.Panel
        Me.Label_range_warnSpeed = New System.Windows.Forms.Label
        Me.Label_value_warnSpeed = New System.Windows.Forms.Label
        Me.Label_unit_warnSpeed = New System.Windows.Forms.Label
        Me.Label_name_warnSpeed = New System.Windows.Forms.Label
        Me.NumericUpDown_warnSpeed = New System.Windows.Forms.NumericUpDown
        Me.TrackBar_warnSpeed = New System.Windows.Forms.TrackBar
        Me.TextBox_sensorName = New System.Windows.Forms.TextBox
        Me.Panel_sensorRange = New System.Windows.Forms.Panel
        Me.TrackBar_sensorRange = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_sensorRange = New System.Windows.Forms.NumericUpDown
        Me.Label_range_sensorRange = New System.Windows.Forms.Label
        Me.Label_value_sensorRange = New System.Windows.Forms.Label
        Me.Label_unit_sensorRange = New System.Windows.Forms.Label
        Me.Label_name_sensorRange = New System.Windows.Forms.Label
        Me.Label_name_sensorName = New System.Windows.Forms.Label
        Me.Panel_curveType = New System.Windows.Forms.Panel
        Me.Button_curveSet = New System.Windows.Forms.Button
        Me.Label_name_curveType = New System.Windows.Forms.Label
        Me.ComboBox_curveType = New System.Windows.Forms.ComboBox
        Me.ComboBox_sensorType = New System.Windows.Forms.ComboBox
        Me.Label_name_sensorType = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1.SuspendLayout()
        Me.Panel_warnSet.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel_upperLimitWarn.SuspendLayout()
        CType(Me.NumericUpDown_upperLimitWarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_upperLimitWarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_upperLimitWarn_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_upperLimitWarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_upperLimitWarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_upperLimitWarn_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.Panel_lowerLimitWarn.SuspendLayout()
        CType(Me.NumericUpDown_lowerLimitWarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowerLimitWarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowerLimitWarn_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lowerLimitWarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lowerLimitWarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lowerLimitWarn_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.Panel_lowerLimitShutdown.SuspendLayout()
        CType(Me.NumericUpDown_lowerLimitShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowerLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lowerLimitShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lowerLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Panel_upperLimitShutdown.SuspendLayout()
        CType(Me.NumericUpDown_upperLimitShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_upperLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_upperLimitShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_upperLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.Panel_sensorSet.SuspendLayout()
        Me.Panel_openAction.SuspendLayout()
        Me.Panel_unit.SuspendLayout()
        Me.Panel_warnSpeed.SuspendLayout()
        CType(Me.NumericUpDown_warnSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_warnSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_sensorRange.SuspendLayout()
        CType(Me.TrackBar_sensorRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_sensorRange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_curveType.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel_warnSet)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Panel_warnSet
        '
        Me.Panel_warnSet.Controls.Add(Me.GroupBox6)
        Me.Panel_warnSet.Controls.Add(Me.GroupBox7)
        Me.Panel_warnSet.Controls.Add(Me.GroupBox5)
        Me.Panel_warnSet.Controls.Add(Me.GroupBox4)
        resources.ApplyResources(Me.Panel_warnSet, "Panel_warnSet")
        Me.Panel_warnSet.Name = "Panel_warnSet"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox_upperLimitWarn)
        Me.GroupBox6.Controls.Add(Me.Panel_upperLimitWarn)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'CheckBox_upperLimitWarn
        '
        resources.ApplyResources(Me.CheckBox_upperLimitWarn, "CheckBox_upperLimitWarn")
        Me.CheckBox_upperLimitWarn.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_upperLimitWarn.Name = "CheckBox_upperLimitWarn"
        Me.CheckBox_upperLimitWarn.UseVisualStyleBackColor = True
        '
        'Panel_upperLimitWarn
        '
        Me.Panel_upperLimitWarn.Controls.Add(Me.NumericUpDown_upperLimitWarnDelay)
        Me.Panel_upperLimitWarn.Controls.Add(Me.NumericUpDown_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.NumericUpDown_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_range_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_value_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_range_upperLimitWarnDelay)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_value_upperLimitWarnDelay)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_range_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_value_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_unit_upperLimitWarnDelay)
        Me.Panel_upperLimitWarn.Controls.Add(Me.TrackBar_upperLimitWarnDelay)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_unit_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.TrackBar_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_unit_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_name_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.TrackBar_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_name_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_name_upperLimitWarnDelay)
        resources.ApplyResources(Me.Panel_upperLimitWarn, "Panel_upperLimitWarn")
        Me.Panel_upperLimitWarn.Name = "Panel_upperLimitWarn"
        '
        'NumericUpDown_upperLimitWarnDelay
        '
        resources.ApplyResources(Me.NumericUpDown_upperLimitWarnDelay, "NumericUpDown_upperLimitWarnDelay")
        Me.NumericUpDown_upperLimitWarnDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_upperLimitWarnDelay.Name = "NumericUpDown_upperLimitWarnDelay"
        '
        'NumericUpDown_upperLimitWarnReturn
        '
        resources.ApplyResources(Me.NumericUpDown_upperLimitWarnReturn, "NumericUpDown_upperLimitWarnReturn")
        Me.NumericUpDown_upperLimitWarnReturn.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_upperLimitWarnReturn.Name = "NumericUpDown_upperLimitWarnReturn"
        '
        'NumericUpDown_upperLimitWarn_setVal
        '
        resources.ApplyResources(Me.NumericUpDown_upperLimitWarn_setVal, "NumericUpDown_upperLimitWarn_setVal")
        Me.NumericUpDown_upperLimitWarn_setVal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_upperLimitWarn_setVal.Name = "NumericUpDown_upperLimitWarn_setVal"
        '
        'Label_range_upperLimitWarnReturn
        '
        resources.ApplyResources(Me.Label_range_upperLimitWarnReturn, "Label_range_upperLimitWarnReturn")
        Me.Label_range_upperLimitWarnReturn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_upperLimitWarnReturn.Name = "Label_range_upperLimitWarnReturn"
        '
        'Label_value_upperLimitWarnReturn
        '
        resources.ApplyResources(Me.Label_value_upperLimitWarnReturn, "Label_value_upperLimitWarnReturn")
        Me.Label_value_upperLimitWarnReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_upperLimitWarnReturn.Name = "Label_value_upperLimitWarnReturn"
        '
        'Label_range_upperLimitWarnDelay
        '
        resources.ApplyResources(Me.Label_range_upperLimitWarnDelay, "Label_range_upperLimitWarnDelay")
        Me.Label_range_upperLimitWarnDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_upperLimitWarnDelay.Name = "Label_range_upperLimitWarnDelay"
        '
        'Label_value_upperLimitWarnDelay
        '
        resources.ApplyResources(Me.Label_value_upperLimitWarnDelay, "Label_value_upperLimitWarnDelay")
        Me.Label_value_upperLimitWarnDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_upperLimitWarnDelay.Name = "Label_value_upperLimitWarnDelay"
        '
        'Label_range_upperLimitWarn_setVal
        '
        resources.ApplyResources(Me.Label_range_upperLimitWarn_setVal, "Label_range_upperLimitWarn_setVal")
        Me.Label_range_upperLimitWarn_setVal.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_upperLimitWarn_setVal.Name = "Label_range_upperLimitWarn_setVal"
        '
        'Label_value_upperLimitWarn_setVal
        '
        resources.ApplyResources(Me.Label_value_upperLimitWarn_setVal, "Label_value_upperLimitWarn_setVal")
        Me.Label_value_upperLimitWarn_setVal.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_upperLimitWarn_setVal.Name = "Label_value_upperLimitWarn_setVal"
        '
        'Label_unit_upperLimitWarnDelay
        '
        resources.ApplyResources(Me.Label_unit_upperLimitWarnDelay, "Label_unit_upperLimitWarnDelay")
        Me.Label_unit_upperLimitWarnDelay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_upperLimitWarnDelay.Name = "Label_unit_upperLimitWarnDelay"
        '
        'TrackBar_upperLimitWarnDelay
        '
        resources.ApplyResources(Me.TrackBar_upperLimitWarnDelay, "TrackBar_upperLimitWarnDelay")
        Me.TrackBar_upperLimitWarnDelay.LargeChange = 1
        Me.TrackBar_upperLimitWarnDelay.Maximum = 3600
        Me.TrackBar_upperLimitWarnDelay.Name = "TrackBar_upperLimitWarnDelay"
        Me.TrackBar_upperLimitWarnDelay.Tag = "0"
        Me.TrackBar_upperLimitWarnDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_unit_upperLimitWarnReturn
        '
        resources.ApplyResources(Me.Label_unit_upperLimitWarnReturn, "Label_unit_upperLimitWarnReturn")
        Me.Label_unit_upperLimitWarnReturn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_upperLimitWarnReturn.Name = "Label_unit_upperLimitWarnReturn"
        '
        'TrackBar_upperLimitWarnReturn
        '
        resources.ApplyResources(Me.TrackBar_upperLimitWarnReturn, "TrackBar_upperLimitWarnReturn")
        Me.TrackBar_upperLimitWarnReturn.LargeChange = 1
        Me.TrackBar_upperLimitWarnReturn.Maximum = 1000
        Me.TrackBar_upperLimitWarnReturn.Name = "TrackBar_upperLimitWarnReturn"
        Me.TrackBar_upperLimitWarnReturn.Tag = "0"
        Me.TrackBar_upperLimitWarnReturn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_unit_upperLimitWarn_setVal
        '
        resources.ApplyResources(Me.Label_unit_upperLimitWarn_setVal, "Label_unit_upperLimitWarn_setVal")
        Me.Label_unit_upperLimitWarn_setVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_upperLimitWarn_setVal.Name = "Label_unit_upperLimitWarn_setVal"
        '
        'Label_name_upperLimitWarn_setVal
        '
        resources.ApplyResources(Me.Label_name_upperLimitWarn_setVal, "Label_name_upperLimitWarn_setVal")
        Me.Label_name_upperLimitWarn_setVal.ForeColor = System.Drawing.Color.Black
        Me.Label_name_upperLimitWarn_setVal.Name = "Label_name_upperLimitWarn_setVal"
        '
        'TrackBar_upperLimitWarn_setVal
        '
        resources.ApplyResources(Me.TrackBar_upperLimitWarn_setVal, "TrackBar_upperLimitWarn_setVal")
        Me.TrackBar_upperLimitWarn_setVal.LargeChange = 1
        Me.TrackBar_upperLimitWarn_setVal.Maximum = 1000
        Me.TrackBar_upperLimitWarn_setVal.Name = "TrackBar_upperLimitWarn_setVal"
        Me.TrackBar_upperLimitWarn_setVal.Tag = "0"
        Me.TrackBar_upperLimitWarn_setVal.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_upperLimitWarnReturn
        '
        resources.ApplyResources(Me.Label_name_upperLimitWarnReturn, "Label_name_upperLimitWarnReturn")
        Me.Label_name_upperLimitWarnReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_upperLimitWarnReturn.Name = "Label_name_upperLimitWarnReturn"
        '
        'Label_name_upperLimitWarnDelay
        '
        resources.ApplyResources(Me.Label_name_upperLimitWarnDelay, "Label_name_upperLimitWarnDelay")
        Me.Label_name_upperLimitWarnDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_upperLimitWarnDelay.Name = "Label_name_upperLimitWarnDelay"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_lowerLimitWarn)
        Me.GroupBox7.Controls.Add(Me.Panel_lowerLimitWarn)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'CheckBox_lowerLimitWarn
        '
        resources.ApplyResources(Me.CheckBox_lowerLimitWarn, "CheckBox_lowerLimitWarn")
        Me.CheckBox_lowerLimitWarn.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_lowerLimitWarn.Name = "CheckBox_lowerLimitWarn"
        Me.CheckBox_lowerLimitWarn.UseVisualStyleBackColor = True
        '
        'Panel_lowerLimitWarn
        '
        Me.Panel_lowerLimitWarn.Controls.Add(Me.NumericUpDown_lowerLimitWarnDelay)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.NumericUpDown_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.NumericUpDown_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_range_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_value_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_range_lowerLimitWarnDelay)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_value_lowerLimitWarnDelay)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_range_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_value_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_unit_lowerLimitWarnDelay)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.TrackBar_lowerLimitWarnDelay)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_unit_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.TrackBar_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_unit_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_name_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.TrackBar_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_name_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_name_lowerLimitWarnDelay)
        resources.ApplyResources(Me.Panel_lowerLimitWarn, "Panel_lowerLimitWarn")
        Me.Panel_lowerLimitWarn.Name = "Panel_lowerLimitWarn"
        '
        'NumericUpDown_lowerLimitWarnDelay
        '
        resources.ApplyResources(Me.NumericUpDown_lowerLimitWarnDelay, "NumericUpDown_lowerLimitWarnDelay")
        Me.NumericUpDown_lowerLimitWarnDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_lowerLimitWarnDelay.Name = "NumericUpDown_lowerLimitWarnDelay"
        '
        'NumericUpDown_lowerLimitWarnReturn
        '
        resources.ApplyResources(Me.NumericUpDown_lowerLimitWarnReturn, "NumericUpDown_lowerLimitWarnReturn")
        Me.NumericUpDown_lowerLimitWarnReturn.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_lowerLimitWarnReturn.Name = "NumericUpDown_lowerLimitWarnReturn"
        '
        'NumericUpDown_lowerLimitWarn_setVal
        '
        resources.ApplyResources(Me.NumericUpDown_lowerLimitWarn_setVal, "NumericUpDown_lowerLimitWarn_setVal")
        Me.NumericUpDown_lowerLimitWarn_setVal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_lowerLimitWarn_setVal.Name = "NumericUpDown_lowerLimitWarn_setVal"
        '
        'Label_range_lowerLimitWarnReturn
        '
        resources.ApplyResources(Me.Label_range_lowerLimitWarnReturn, "Label_range_lowerLimitWarnReturn")
        Me.Label_range_lowerLimitWarnReturn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowerLimitWarnReturn.Name = "Label_range_lowerLimitWarnReturn"
        '
        'Label_value_lowerLimitWarnReturn
        '
        resources.ApplyResources(Me.Label_value_lowerLimitWarnReturn, "Label_value_lowerLimitWarnReturn")
        Me.Label_value_lowerLimitWarnReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowerLimitWarnReturn.Name = "Label_value_lowerLimitWarnReturn"
        '
        'Label_range_lowerLimitWarnDelay
        '
        resources.ApplyResources(Me.Label_range_lowerLimitWarnDelay, "Label_range_lowerLimitWarnDelay")
        Me.Label_range_lowerLimitWarnDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowerLimitWarnDelay.Name = "Label_range_lowerLimitWarnDelay"
        '
        'Label_value_lowerLimitWarnDelay
        '
        resources.ApplyResources(Me.Label_value_lowerLimitWarnDelay, "Label_value_lowerLimitWarnDelay")
        Me.Label_value_lowerLimitWarnDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowerLimitWarnDelay.Name = "Label_value_lowerLimitWarnDelay"
        '
        'Label_range_lowerLimitWarn_setVal
        '
        resources.ApplyResources(Me.Label_range_lowerLimitWarn_setVal, "Label_range_lowerLimitWarn_setVal")
        Me.Label_range_lowerLimitWarn_setVal.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowerLimitWarn_setVal.Name = "Label_range_lowerLimitWarn_setVal"
        '
        'Label_value_lowerLimitWarn_setVal
        '
        resources.ApplyResources(Me.Label_value_lowerLimitWarn_setVal, "Label_value_lowerLimitWarn_setVal")
        Me.Label_value_lowerLimitWarn_setVal.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowerLimitWarn_setVal.Name = "Label_value_lowerLimitWarn_setVal"
        '
        'Label_unit_lowerLimitWarnDelay
        '
        resources.ApplyResources(Me.Label_unit_lowerLimitWarnDelay, "Label_unit_lowerLimitWarnDelay")
        Me.Label_unit_lowerLimitWarnDelay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowerLimitWarnDelay.Name = "Label_unit_lowerLimitWarnDelay"
        '
        'TrackBar_lowerLimitWarnDelay
        '
        resources.ApplyResources(Me.TrackBar_lowerLimitWarnDelay, "TrackBar_lowerLimitWarnDelay")
        Me.TrackBar_lowerLimitWarnDelay.LargeChange = 1
        Me.TrackBar_lowerLimitWarnDelay.Maximum = 3600
        Me.TrackBar_lowerLimitWarnDelay.Name = "TrackBar_lowerLimitWarnDelay"
        Me.TrackBar_lowerLimitWarnDelay.Tag = "0"
        Me.TrackBar_lowerLimitWarnDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_unit_lowerLimitWarnReturn
        '
        resources.ApplyResources(Me.Label_unit_lowerLimitWarnReturn, "Label_unit_lowerLimitWarnReturn")
        Me.Label_unit_lowerLimitWarnReturn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowerLimitWarnReturn.Name = "Label_unit_lowerLimitWarnReturn"
        '
        'TrackBar_lowerLimitWarnReturn
        '
        resources.ApplyResources(Me.TrackBar_lowerLimitWarnReturn, "TrackBar_lowerLimitWarnReturn")
        Me.TrackBar_lowerLimitWarnReturn.LargeChange = 1
        Me.TrackBar_lowerLimitWarnReturn.Maximum = 1000
        Me.TrackBar_lowerLimitWarnReturn.Name = "TrackBar_lowerLimitWarnReturn"
        Me.TrackBar_lowerLimitWarnReturn.Tag = "0"
        Me.TrackBar_lowerLimitWarnReturn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_unit_lowerLimitWarn_setVal
        '
        resources.ApplyResources(Me.Label_unit_lowerLimitWarn_setVal, "Label_unit_lowerLimitWarn_setVal")
        Me.Label_unit_lowerLimitWarn_setVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowerLimitWarn_setVal.Name = "Label_unit_lowerLimitWarn_setVal"
        '
        'Label_name_lowerLimitWarn_setVal
        '
        resources.ApplyResources(Me.Label_name_lowerLimitWarn_setVal, "Label_name_lowerLimitWarn_setVal")
        Me.Label_name_lowerLimitWarn_setVal.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowerLimitWarn_setVal.Name = "Label_name_lowerLimitWarn_setVal"
        '
        'TrackBar_lowerLimitWarn_setVal
        '
        resources.ApplyResources(Me.TrackBar_lowerLimitWarn_setVal, "TrackBar_lowerLimitWarn_setVal")
        Me.TrackBar_lowerLimitWarn_setVal.LargeChange = 1
        Me.TrackBar_lowerLimitWarn_setVal.Maximum = 1000
        Me.TrackBar_lowerLimitWarn_setVal.Name = "TrackBar_lowerLimitWarn_setVal"
        Me.TrackBar_lowerLimitWarn_setVal.Tag = "0"
        Me.TrackBar_lowerLimitWarn_setVal.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_lowerLimitWarnReturn
        '
        resources.ApplyResources(Me.Label_name_lowerLimitWarnReturn, "Label_name_lowerLimitWarnReturn")
        Me.Label_name_lowerLimitWarnReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowerLimitWarnReturn.Name = "Label_name_lowerLimitWarnReturn"
        '
        'Label_name_lowerLimitWarnDelay
        '
        resources.ApplyResources(Me.Label_name_lowerLimitWarnDelay, "Label_name_lowerLimitWarnDelay")
        Me.Label_name_lowerLimitWarnDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowerLimitWarnDelay.Name = "Label_name_lowerLimitWarnDelay"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox_lowerLimitShutdown)
        Me.GroupBox5.Controls.Add(Me.Panel_lowerLimitShutdown)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'CheckBox_lowerLimitShutdown
        '
        resources.ApplyResources(Me.CheckBox_lowerLimitShutdown, "CheckBox_lowerLimitShutdown")
        Me.CheckBox_lowerLimitShutdown.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_lowerLimitShutdown.Name = "CheckBox_lowerLimitShutdown"
        Me.CheckBox_lowerLimitShutdown.UseVisualStyleBackColor = True
        '
        'Panel_lowerLimitShutdown
        '
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.NumericUpDown_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.NumericUpDown_lowerLimitShutdown_setVal)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_range_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_value_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_range_lowerLimitShutdown_setVal)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_value_lowerLimitShutdown_setVal)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.TrackBar_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.TrackBar_lowerLimitShutdown_setVal)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_name_lowerLimitShutdown_setVal)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_unit_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_name_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_unit_lowerLimitShutdown_setVal)
        resources.ApplyResources(Me.Panel_lowerLimitShutdown, "Panel_lowerLimitShutdown")
        Me.Panel_lowerLimitShutdown.Name = "Panel_lowerLimitShutdown"
        '
        'NumericUpDown_lowerLimitShutdownDelay
        '
        resources.ApplyResources(Me.NumericUpDown_lowerLimitShutdownDelay, "NumericUpDown_lowerLimitShutdownDelay")
        Me.NumericUpDown_lowerLimitShutdownDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_lowerLimitShutdownDelay.Name = "NumericUpDown_lowerLimitShutdownDelay"
        '
        'NumericUpDown_lowerLimitShutdown_setVal
        '
        resources.ApplyResources(Me.NumericUpDown_lowerLimitShutdown_setVal, "NumericUpDown_lowerLimitShutdown_setVal")
        Me.NumericUpDown_lowerLimitShutdown_setVal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_lowerLimitShutdown_setVal.Name = "NumericUpDown_lowerLimitShutdown_setVal"
        '
        'Label_range_lowerLimitShutdownDelay
        '
        resources.ApplyResources(Me.Label_range_lowerLimitShutdownDelay, "Label_range_lowerLimitShutdownDelay")
        Me.Label_range_lowerLimitShutdownDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowerLimitShutdownDelay.Name = "Label_range_lowerLimitShutdownDelay"
        '
        'Label_value_lowerLimitShutdownDelay
        '
        resources.ApplyResources(Me.Label_value_lowerLimitShutdownDelay, "Label_value_lowerLimitShutdownDelay")
        Me.Label_value_lowerLimitShutdownDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowerLimitShutdownDelay.Name = "Label_value_lowerLimitShutdownDelay"
        '
        'Label_range_lowerLimitShutdown_setVal
        '
        resources.ApplyResources(Me.Label_range_lowerLimitShutdown_setVal, "Label_range_lowerLimitShutdown_setVal")
        Me.Label_range_lowerLimitShutdown_setVal.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowerLimitShutdown_setVal.Name = "Label_range_lowerLimitShutdown_setVal"
        '
        'Label_value_lowerLimitShutdown_setVal
        '
        resources.ApplyResources(Me.Label_value_lowerLimitShutdown_setVal, "Label_value_lowerLimitShutdown_setVal")
        Me.Label_value_lowerLimitShutdown_setVal.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowerLimitShutdown_setVal.Name = "Label_value_lowerLimitShutdown_setVal"
        '
        'TrackBar_lowerLimitShutdownDelay
        '
        resources.ApplyResources(Me.TrackBar_lowerLimitShutdownDelay, "TrackBar_lowerLimitShutdownDelay")
        Me.TrackBar_lowerLimitShutdownDelay.LargeChange = 1
        Me.TrackBar_lowerLimitShutdownDelay.Maximum = 3600
        Me.TrackBar_lowerLimitShutdownDelay.Name = "TrackBar_lowerLimitShutdownDelay"
        Me.TrackBar_lowerLimitShutdownDelay.Tag = "0"
        Me.TrackBar_lowerLimitShutdownDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar_lowerLimitShutdown_setVal
        '
        resources.ApplyResources(Me.TrackBar_lowerLimitShutdown_setVal, "TrackBar_lowerLimitShutdown_setVal")
        Me.TrackBar_lowerLimitShutdown_setVal.LargeChange = 1
        Me.TrackBar_lowerLimitShutdown_setVal.Maximum = 1000
        Me.TrackBar_lowerLimitShutdown_setVal.Name = "TrackBar_lowerLimitShutdown_setVal"
        Me.TrackBar_lowerLimitShutdown_setVal.Tag = "0"
        Me.TrackBar_lowerLimitShutdown_setVal.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_lowerLimitShutdown_setVal
        '
        resources.ApplyResources(Me.Label_name_lowerLimitShutdown_setVal, "Label_name_lowerLimitShutdown_setVal")
        Me.Label_name_lowerLimitShutdown_setVal.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowerLimitShutdown_setVal.Name = "Label_name_lowerLimitShutdown_setVal"
        '
        'Label_unit_lowerLimitShutdownDelay
        '
        resources.ApplyResources(Me.Label_unit_lowerLimitShutdownDelay, "Label_unit_lowerLimitShutdownDelay")
        Me.Label_unit_lowerLimitShutdownDelay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowerLimitShutdownDelay.Name = "Label_unit_lowerLimitShutdownDelay"
        '
        'Label_name_lowerLimitShutdownDelay
        '
        resources.ApplyResources(Me.Label_name_lowerLimitShutdownDelay, "Label_name_lowerLimitShutdownDelay")
        Me.Label_name_lowerLimitShutdownDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowerLimitShutdownDelay.Name = "Label_name_lowerLimitShutdownDelay"
        '
        'Label_unit_lowerLimitShutdown_setVal
        '
        resources.ApplyResources(Me.Label_unit_lowerLimitShutdown_setVal, "Label_unit_lowerLimitShutdown_setVal")
        Me.Label_unit_lowerLimitShutdown_setVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowerLimitShutdown_setVal.Name = "Label_unit_lowerLimitShutdown_setVal"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox_upperLimitShutdown)
        Me.GroupBox4.Controls.Add(Me.Panel_upperLimitShutdown)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'CheckBox_upperLimitShutdown
        '
        resources.ApplyResources(Me.CheckBox_upperLimitShutdown, "CheckBox_upperLimitShutdown")
        Me.CheckBox_upperLimitShutdown.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_upperLimitShutdown.Name = "CheckBox_upperLimitShutdown"
        Me.CheckBox_upperLimitShutdown.UseVisualStyleBackColor = True
        '
        'Panel_upperLimitShutdown
        '
        Me.Panel_upperLimitShutdown.Controls.Add(Me.NumericUpDown_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.NumericUpDown_upperLimitShutdown_setVal)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_range_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_value_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_range_upperLimitShutdown_setVal)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_value_upperLimitShutdown_setVal)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.TrackBar_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.TrackBar_upperLimitShutdown_setVal)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_name_upperLimitShutdown_setVal)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_unit_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_name_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_unit_upperLimitShutdown_setVal)
        resources.ApplyResources(Me.Panel_upperLimitShutdown, "Panel_upperLimitShutdown")
        Me.Panel_upperLimitShutdown.Name = "Panel_upperLimitShutdown"
        '
        'NumericUpDown_upperLimitShutdownDelay
        '
        resources.ApplyResources(Me.NumericUpDown_upperLimitShutdownDelay, "NumericUpDown_upperLimitShutdownDelay")
        Me.NumericUpDown_upperLimitShutdownDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_upperLimitShutdownDelay.Name = "NumericUpDown_upperLimitShutdownDelay"
        '
        'NumericUpDown_upperLimitShutdown_setVal
        '
        resources.ApplyResources(Me.NumericUpDown_upperLimitShutdown_setVal, "NumericUpDown_upperLimitShutdown_setVal")
        Me.NumericUpDown_upperLimitShutdown_setVal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_upperLimitShutdown_setVal.Name = "NumericUpDown_upperLimitShutdown_setVal"
        '
        'Label_range_upperLimitShutdownDelay
        '
        resources.ApplyResources(Me.Label_range_upperLimitShutdownDelay, "Label_range_upperLimitShutdownDelay")
        Me.Label_range_upperLimitShutdownDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_upperLimitShutdownDelay.Name = "Label_range_upperLimitShutdownDelay"
        '
        'Label_value_upperLimitShutdownDelay
        '
        resources.ApplyResources(Me.Label_value_upperLimitShutdownDelay, "Label_value_upperLimitShutdownDelay")
        Me.Label_value_upperLimitShutdownDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_upperLimitShutdownDelay.Name = "Label_value_upperLimitShutdownDelay"
        '
        'Label_range_upperLimitShutdown_setVal
        '
        resources.ApplyResources(Me.Label_range_upperLimitShutdown_setVal, "Label_range_upperLimitShutdown_setVal")
        Me.Label_range_upperLimitShutdown_setVal.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_upperLimitShutdown_setVal.Name = "Label_range_upperLimitShutdown_setVal"
        '
        'Label_value_upperLimitShutdown_setVal
        '
        resources.ApplyResources(Me.Label_value_upperLimitShutdown_setVal, "Label_value_upperLimitShutdown_setVal")
        Me.Label_value_upperLimitShutdown_setVal.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_upperLimitShutdown_setVal.Name = "Label_value_upperLimitShutdown_setVal"
        '
        'TrackBar_upperLimitShutdownDelay
        '
        resources.ApplyResources(Me.TrackBar_upperLimitShutdownDelay, "TrackBar_upperLimitShutdownDelay")
        Me.TrackBar_upperLimitShutdownDelay.LargeChange = 1
        Me.TrackBar_upperLimitShutdownDelay.Maximum = 3600
        Me.TrackBar_upperLimitShutdownDelay.Name = "TrackBar_upperLimitShutdownDelay"
        Me.TrackBar_upperLimitShutdownDelay.Tag = "0"
        Me.TrackBar_upperLimitShutdownDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar_upperLimitShutdown_setVal
        '
        resources.ApplyResources(Me.TrackBar_upperLimitShutdown_setVal, "TrackBar_upperLimitShutdown_setVal")
        Me.TrackBar_upperLimitShutdown_setVal.LargeChange = 1
        Me.TrackBar_upperLimitShutdown_setVal.Maximum = 1000
        Me.TrackBar_upperLimitShutdown_setVal.Name = "TrackBar_upperLimitShutdown_setVal"
        Me.TrackBar_upperLimitShutdown_setVal.Tag = "0"
        Me.TrackBar_upperLimitShutdown_setVal.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_upperLimitShutdown_setVal
        '
        resources.ApplyResources(Me.Label_name_upperLimitShutdown_setVal, "Label_name_upperLimitShutdown_setVal")
        Me.Label_name_upperLimitShutdown_setVal.ForeColor = System.Drawing.Color.Black
        Me.Label_name_upperLimitShutdown_setVal.Name = "Label_name_upperLimitShutdown_setVal"
        '
        'Label_unit_upperLimitShutdownDelay
        '
        resources.ApplyResources(Me.Label_unit_upperLimitShutdownDelay, "Label_unit_upperLimitShutdownDelay")
        Me.Label_unit_upperLimitShutdownDelay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_upperLimitShutdownDelay.Name = "Label_unit_upperLimitShutdownDelay"
        '
        'Label_name_upperLimitShutdownDelay
        '
        resources.ApplyResources(Me.Label_name_upperLimitShutdownDelay, "Label_name_upperLimitShutdownDelay")
        Me.Label_name_upperLimitShutdownDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_upperLimitShutdownDelay.Name = "Label_name_upperLimitShutdownDelay"
        '
        'Label_unit_upperLimitShutdown_setVal
        '
        resources.ApplyResources(Me.Label_unit_upperLimitShutdown_setVal, "Label_unit_upperLimitShutdown_setVal")
        Me.Label_unit_upperLimitShutdown_setVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_upperLimitShutdown_setVal.Name = "Label_unit_upperLimitShutdown_setVal"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Panel_sensorSet)
        Me.GroupBox8.Controls.Add(Me.ComboBox_sensorType)
        Me.GroupBox8.Controls.Add(Me.Label_name_sensorType)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'Panel_sensorSet
        '
        Me.Panel_sensorSet.Controls.Add(Me.Panel_openAction)
        Me.Panel_sensorSet.Controls.Add(Me.Panel_unit)
        Me.Panel_sensorSet.Controls.Add(Me.Panel_warnSpeed)
        Me.Panel_sensorSet.Controls.Add(Me.TextBox_sensorName)
        Me.Panel_sensorSet.Controls.Add(Me.Panel_sensorRange)
        Me.Panel_sensorSet.Controls.Add(Me.Label_name_sensorName)
        Me.Panel_sensorSet.Controls.Add(Me.Panel_curveType)
        resources.ApplyResources(Me.Panel_sensorSet, "Panel_sensorSet")
        Me.Panel_sensorSet.Name = "Panel_sensorSet"
        '
        'Panel_openAction
        '
        Me.Panel_openAction.Controls.Add(Me.Label_name_openAction)
        Me.Panel_openAction.Controls.Add(Me.ComboBox_openAction)
        resources.ApplyResources(Me.Panel_openAction, "Panel_openAction")
        Me.Panel_openAction.Name = "Panel_openAction"
        '
        'Label_name_openAction
        '
        resources.ApplyResources(Me.Label_name_openAction, "Label_name_openAction")
        Me.Label_name_openAction.ForeColor = System.Drawing.Color.Black
        Me.Label_name_openAction.Name = "Label_name_openAction"
        '
        'ComboBox_openAction
        '
        Me.ComboBox_openAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_openAction, "ComboBox_openAction")
        Me.ComboBox_openAction.FormattingEnabled = True
        Me.ComboBox_openAction.Name = "ComboBox_openAction"
        '
        'Panel_unit
        '
        Me.Panel_unit.Controls.Add(Me.Label_name_displayUnit)
        Me.Panel_unit.Controls.Add(Me.ComboBox_displayUnit)
        resources.ApplyResources(Me.Panel_unit, "Panel_unit")
        Me.Panel_unit.Name = "Panel_unit"
        '
        'Label_name_displayUnit
        '
        resources.ApplyResources(Me.Label_name_displayUnit, "Label_name_displayUnit")
        Me.Label_name_displayUnit.ForeColor = System.Drawing.Color.Black
        Me.Label_name_displayUnit.Name = "Label_name_displayUnit"
        '
        'ComboBox_displayUnit
        '
        Me.ComboBox_displayUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_displayUnit, "ComboBox_displayUnit")
        Me.ComboBox_displayUnit.FormattingEnabled = True
        Me.ComboBox_displayUnit.Name = "ComboBox_displayUnit"
        '
        'Panel_warnSpeed
        '
        Me.Panel_warnSpeed.Controls.Add(Me.Label_range_warnSpeed)
        Me.Panel_warnSpeed.Controls.Add(Me.Label_value_warnSpeed)
        Me.Panel_warnSpeed.Controls.Add(Me.Label_unit_warnSpeed)
        Me.Panel_warnSpeed.Controls.Add(Me.Label_name_warnSpeed)
        Me.Panel_warnSpeed.Controls.Add(Me.NumericUpDown_warnSpeed)
        Me.Panel_warnSpeed.Controls.Add(Me.TrackBar_warnSpeed)
        resources.ApplyResources(Me.Panel_warnSpeed, "Panel_warnSpeed")
        Me.Panel_warnSpeed.Name = "Panel_warnSpeed"
        '
        'Label_range_warnSpeed
        '
        resources.ApplyResources(Me.Label_range_warnSpeed, "Label_range_warnSpeed")
        Me.Label_range_warnSpeed.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_warnSpeed.Name = "Label_range_warnSpeed"
        '
        'Label_value_warnSpeed
        '
        resources.ApplyResources(Me.Label_value_warnSpeed, "Label_value_warnSpeed")
        Me.Label_value_warnSpeed.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_warnSpeed.Name = "Label_value_warnSpeed"
        '
        'Label_unit_warnSpeed
        '
        resources.ApplyResources(Me.Label_unit_warnSpeed, "Label_unit_warnSpeed")
        Me.Label_unit_warnSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_warnSpeed.Name = "Label_unit_warnSpeed"
        '
        'Label_name_warnSpeed
        '
        resources.ApplyResources(Me.Label_name_warnSpeed, "Label_name_warnSpeed")
        Me.Label_name_warnSpeed.ForeColor = System.Drawing.Color.Black
        Me.Label_name_warnSpeed.Name = "Label_name_warnSpeed"
        '
        'NumericUpDown_warnSpeed
        '
        resources.ApplyResources(Me.NumericUpDown_warnSpeed, "NumericUpDown_warnSpeed")
        Me.NumericUpDown_warnSpeed.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_warnSpeed.Name = "NumericUpDown_warnSpeed"
        '
        'TrackBar_warnSpeed
        '
        resources.ApplyResources(Me.TrackBar_warnSpeed, "TrackBar_warnSpeed")
        Me.TrackBar_warnSpeed.LargeChange = 1
        Me.TrackBar_warnSpeed.Maximum = 200
        Me.TrackBar_warnSpeed.Name = "TrackBar_warnSpeed"
        Me.TrackBar_warnSpeed.Tag = "0"
        Me.TrackBar_warnSpeed.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TextBox_sensorName
        '
        resources.ApplyResources(Me.TextBox_sensorName, "TextBox_sensorName")
        Me.TextBox_sensorName.Name = "TextBox_sensorName"
        '
        'Panel_sensorRange
        '
        Me.Panel_sensorRange.Controls.Add(Me.TrackBar_sensorRange)
        Me.Panel_sensorRange.Controls.Add(Me.NumericUpDown_sensorRange)
        Me.Panel_sensorRange.Controls.Add(Me.Label_range_sensorRange)
        Me.Panel_sensorRange.Controls.Add(Me.Label_value_sensorRange)
        Me.Panel_sensorRange.Controls.Add(Me.Label_unit_sensorRange)
        Me.Panel_sensorRange.Controls.Add(Me.Label_name_sensorRange)
        resources.ApplyResources(Me.Panel_sensorRange, "Panel_sensorRange")
        Me.Panel_sensorRange.Name = "Panel_sensorRange"
        '
        'TrackBar_sensorRange
        '
        resources.ApplyResources(Me.TrackBar_sensorRange, "TrackBar_sensorRange")
        Me.TrackBar_sensorRange.LargeChange = 1
        Me.TrackBar_sensorRange.Maximum = 1000
        Me.TrackBar_sensorRange.Name = "TrackBar_sensorRange"
        Me.TrackBar_sensorRange.Tag = "0"
        Me.TrackBar_sensorRange.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_sensorRange
        '
        resources.ApplyResources(Me.NumericUpDown_sensorRange, "NumericUpDown_sensorRange")
        Me.NumericUpDown_sensorRange.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_sensorRange.Name = "NumericUpDown_sensorRange"
        '
        'Label_range_sensorRange
        '
        resources.ApplyResources(Me.Label_range_sensorRange, "Label_range_sensorRange")
        Me.Label_range_sensorRange.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_sensorRange.Name = "Label_range_sensorRange"
        '
        'Label_value_sensorRange
        '
        resources.ApplyResources(Me.Label_value_sensorRange, "Label_value_sensorRange")
        Me.Label_value_sensorRange.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_sensorRange.Name = "Label_value_sensorRange"
        '
        'Label_unit_sensorRange
        '
        resources.ApplyResources(Me.Label_unit_sensorRange, "Label_unit_sensorRange")
        Me.Label_unit_sensorRange.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_sensorRange.Name = "Label_unit_sensorRange"
        '
        'Label_name_sensorRange
        '
        resources.ApplyResources(Me.Label_name_sensorRange, "Label_name_sensorRange")
        Me.Label_name_sensorRange.ForeColor = System.Drawing.Color.Black
        Me.Label_name_sensorRange.Name = "Label_name_sensorRange"
        '
        'Label_name_sensorName
        '
        resources.ApplyResources(Me.Label_name_sensorName, "Label_name_sensorName")
        Me.Label_name_sensorName.ForeColor = System.Drawing.Color.Black
        Me.Label_name_sensorName.Name = "Label_name_sensorName"
        '
        'Panel_curveType
        '
        Me.Panel_curveType.Controls.Add(Me.Button_curveSet)
        Me.Panel_curveType.Controls.Add(Me.Label_name_curveType)
        Me.Panel_curveType.Controls.Add(Me.ComboBox_curveType)
        resources.ApplyResources(Me.Panel_curveType, "Panel_curveType")
        Me.Panel_curveType.Name = "Panel_curveType"
        '
        'Button_curveSet
        '
        Me.Button_curveSet.Image = My.Resources.曲线
        resources.ApplyResources(Me.Button_curveSet, "Button_curveSet")
        Me.Button_curveSet.Name = "Button_curveSet"
        Me.Button_curveSet.UseVisualStyleBackColor = True
        '
        'Label_name_curveType
        '
        resources.ApplyResources(Me.Label_name_curveType, "Label_name_curveType")
        Me.Label_name_curveType.ForeColor = System.Drawing.Color.Black
        Me.Label_name_curveType.Name = "Label_name_curveType"
        '
        'ComboBox_curveType
        '
        Me.ComboBox_curveType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_curveType, "ComboBox_curveType")
        Me.ComboBox_curveType.FormattingEnabled = True
        Me.ComboBox_curveType.Name = "ComboBox_curveType"
        '
        'ComboBox_sensorType
        '
        Me.ComboBox_sensorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_sensorType, "ComboBox_sensorType")
        Me.ComboBox_sensorType.FormattingEnabled = True
        Me.ComboBox_sensorType.Name = "ComboBox_sensorType"
        Me.ComboBox_sensorType.Tag = "0"
        '
        'Label_name_sensorType
        '
        resources.ApplyResources(Me.Label_name_sensorType, "Label_name_sensorType")
        Me.Label_name_sensorType.ForeColor = System.Drawing.Color.Black
        Me.Label_name_sensorType.Name = "Label_name_sensorType"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Name = "Panel1"
        '
        'Frm_Sensor1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Sensor1"
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel_warnSet.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel_upperLimitWarn.ResumeLayout(False)
        Me.Panel_upperLimitWarn.PerformLayout()
        CType(Me.NumericUpDown_upperLimitWarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_upperLimitWarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_upperLimitWarn_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_upperLimitWarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_upperLimitWarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_upperLimitWarn_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel_lowerLimitWarn.ResumeLayout(False)
        Me.Panel_lowerLimitWarn.PerformLayout()
        CType(Me.NumericUpDown_lowerLimitWarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowerLimitWarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowerLimitWarn_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowerLimitWarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowerLimitWarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowerLimitWarn_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel_lowerLimitShutdown.ResumeLayout(False)
        Me.Panel_lowerLimitShutdown.PerformLayout()
        CType(Me.NumericUpDown_lowerLimitShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowerLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowerLimitShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowerLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel_upperLimitShutdown.ResumeLayout(False)
        Me.Panel_upperLimitShutdown.PerformLayout()
        CType(Me.NumericUpDown_upperLimitShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_upperLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_upperLimitShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_upperLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Panel_sensorSet.ResumeLayout(False)
        Me.Panel_sensorSet.PerformLayout()
        Me.Panel_openAction.ResumeLayout(False)
        Me.Panel_openAction.PerformLayout()
        Me.Panel_unit.ResumeLayout(False)
        Me.Panel_unit.PerformLayout()
        Me.Panel_warnSpeed.ResumeLayout(False)
        Me.Panel_warnSpeed.PerformLayout()
        CType(Me.NumericUpDown_warnSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_warnSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_sensorRange.ResumeLayout(False)
        Me.Panel_sensorRange.PerformLayout()
        CType(Me.TrackBar_sensorRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_sensorRange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_curveType.ResumeLayout(False)
        Me.Panel_curveType.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
