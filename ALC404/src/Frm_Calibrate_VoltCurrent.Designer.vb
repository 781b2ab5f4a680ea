<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Calibrate_VoltCurrent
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Calibrate_VoltCurrent))
        Me.TmrDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_batteryVolt = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_chargeVolt = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_batteryVolt = New System.Windows.Forms.NumericUpDown
        Me.Label_chargeVolt = New System.Windows.Forms.Label
        Me.Label_name_batteryVolt = New System.Windows.Forms.Label
        Me.Button_chargeVolt = New System.Windows.Forms.Button
        Me.Button_batteryVolt_DefaultSet = New System.Windows.Forms.Button
        Me.Button_batteryVolt_SetAll = New System.Windows.Forms.Button
        Me.Label_value_chargeVolt = New System.Windows.Forms.Label
        Me.Label_value_batteryVolt = New System.Windows.Forms.Label
        Me.Button_batteryVolt = New System.Windows.Forms.Button
        Me.GroupBox_sensor = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_sensor3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_sensor2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_sensor1 = New System.Windows.Forms.NumericUpDown
        Me.Button_sensor_SetAll = New System.Windows.Forms.Button
        Me.Button_sensor_DefaultSet = New System.Windows.Forms.Button
        Me.Button_sensor3 = New System.Windows.Forms.Button
        Me.Button_sensor2 = New System.Windows.Forms.Button
        Me.Button_sensor1 = New System.Windows.Forms.Button
        Me.Label_value_sensor3 = New System.Windows.Forms.Label
        Me.Label_value_sensor2 = New System.Windows.Forms.Label
        Me.Label_value_sensor1 = New System.Windows.Forms.Label
        Me.Label_name_sensor3 = New System.Windows.Forms.Label
        Me.Label_name_sensor2 = New System.Windows.Forms.Label
        Me.Label_name_sensor1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox_PF = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_pf3 = New System.Windows.Forms.NumericUpDown
        Me.Label_name_pf3 = New System.Windows.Forms.Label
        Me.Button_pf3 = New System.Windows.Forms.Button
        Me.Label_value_pf3 = New System.Windows.Forms.Label
        Me.NumericUpDown_pf2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_pf1 = New System.Windows.Forms.NumericUpDown
        Me.Label_name_pf2 = New System.Windows.Forms.Label
        Me.Label_name_pf1 = New System.Windows.Forms.Label
        Me.Button_pf2 = New System.Windows.Forms.Button
        Me.Button_pf_DefaultSet = New System.Windows.Forms.Button
        Me.Button_pf_SetAll = New System.Windows.Forms.Button
        Me.Label_value_pf2 = New System.Windows.Forms.Label
        Me.Label_value_pf1 = New System.Windows.Forms.Label
        Me.Button_pf1 = New System.Windows.Forms.Button
        Me.GroupBox_DC = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_DC_Current = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_DC_Voltage = New System.Windows.Forms.NumericUpDown
        Me.Label_name_DC_Current = New System.Windows.Forms.Label
        Me.Label_name_DC_Voltage = New System.Windows.Forms.Label
        Me.Button_DC_Current = New System.Windows.Forms.Button
        Me.Button_DC_DefaultSet = New System.Windows.Forms.Button
        Me.Button_DC_SetAll = New System.Windows.Forms.Button
        Me.Label_value_DC_Current = New System.Windows.Forms.Label
        Me.Label_value_DC_Voltage = New System.Windows.Forms.Label
        Me.Button_DC_Voltage = New System.Windows.Forms.Button
        Me.GroupBox_current = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_Ic = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Ib = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Ia = New System.Windows.Forms.NumericUpDown
        Me.Button_current_SetAll = New System.Windows.Forms.Button
        Me.Button_current_DefaultSet = New System.Windows.Forms.Button
        Me.Button_Ic = New System.Windows.Forms.Button
        Me.Button_Ib = New System.Windows.Forms.Button
        Me.Button_Ia = New System.Windows.Forms.Button
        Me.Label_value_Ic = New System.Windows.Forms.Label
        Me.Label_value_Ib = New System.Windows.Forms.Label
        Me.Label_value_Ia = New System.Windows.Forms.Label
        Me.Label_name_Ic = New System.Windows.Forms.Label
        Me.Label_name_Ib = New System.Windows.Forms.Label
        Me.Label_name_Ia = New System.Windows.Forms.Label
        Me.GroupBox_GensVolts = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_Uc = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Ub = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Ua = New System.Windows.Forms.NumericUpDown
        Me.Button_GensVolts_SetAll = New System.Windows.Forms.Button
        Me.Button_GensVolts_DefaultSet = New System.Windows.Forms.Button
        Me.Button_Uc = New System.Windows.Forms.Button
        Me.Button_Ub = New System.Windows.Forms.Button
        Me.Button_Ua = New System.Windows.Forms.Button
        Me.Label_value_Uc = New System.Windows.Forms.Label
        Me.Label_value_Ub = New System.Windows.Forms.Label
        Me.Label_value_Ua = New System.Windows.Forms.Label
        Me.Label_name_Uc = New System.Windows.Forms.Label
        Me.Label_name_Ub = New System.Windows.Forms.Label
        Me.Label_name_Ua = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox_batteryVolt.SuspendLayout()
        CType(Me.NumericUpDown_chargeVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_batteryVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_sensor.SuspendLayout()
        CType(Me.NumericUpDown_sensor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_sensor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_sensor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox_PF.SuspendLayout()
        CType(Me.NumericUpDown_pf3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_pf2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_pf1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_DC.SuspendLayout()
        CType(Me.NumericUpDown_DC_Current, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_DC_Voltage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_current.SuspendLayout()
        CType(Me.NumericUpDown_Ic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_GensVolts.SuspendLayout()
        CType(Me.NumericUpDown_Uc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ua, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TmrDisplay
        '
        Me.TmrDisplay.Interval = 500
        '
        'GroupBox_batteryVolt
        '
        Me.GroupBox_batteryVolt.Controls.Add(Me.NumericUpDown_chargeVolt)
        Me.GroupBox_batteryVolt.Controls.Add(Me.NumericUpDown_batteryVolt)
        Me.GroupBox_batteryVolt.Controls.Add(Me.Label_chargeVolt)
        Me.GroupBox_batteryVolt.Controls.Add(Me.Label_name_batteryVolt)
        Me.GroupBox_batteryVolt.Controls.Add(Me.Button_chargeVolt)
        Me.GroupBox_batteryVolt.Controls.Add(Me.Button_batteryVolt_DefaultSet)
        Me.GroupBox_batteryVolt.Controls.Add(Me.Button_batteryVolt_SetAll)
        Me.GroupBox_batteryVolt.Controls.Add(Me.Label_value_chargeVolt)
        Me.GroupBox_batteryVolt.Controls.Add(Me.Label_value_batteryVolt)
        Me.GroupBox_batteryVolt.Controls.Add(Me.Button_batteryVolt)
        resources.ApplyResources(Me.GroupBox_batteryVolt, "GroupBox_batteryVolt")
        Me.GroupBox_batteryVolt.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_batteryVolt.Name = "GroupBox_batteryVolt"
        Me.GroupBox_batteryVolt.TabStop = False
        '
        'NumericUpDown_chargeVolt
        '
        Me.NumericUpDown_chargeVolt.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_chargeVolt, "NumericUpDown_chargeVolt")
        Me.NumericUpDown_chargeVolt.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_chargeVolt.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_chargeVolt.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown_chargeVolt.Name = "NumericUpDown_chargeVolt"
        Me.NumericUpDown_chargeVolt.Value = New Decimal(New Integer() {276, 0, 0, 65536})
        '
        'NumericUpDown_batteryVolt
        '
        Me.NumericUpDown_batteryVolt.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_batteryVolt, "NumericUpDown_batteryVolt")
        Me.NumericUpDown_batteryVolt.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_batteryVolt.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_batteryVolt.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown_batteryVolt.Name = "NumericUpDown_batteryVolt"
        Me.NumericUpDown_batteryVolt.Value = New Decimal(New Integer() {276, 0, 0, 65536})
        '
        'Label_chargeVolt
        '
        resources.ApplyResources(Me.Label_chargeVolt, "Label_chargeVolt")
        Me.Label_chargeVolt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_chargeVolt.Name = "Label_chargeVolt"
        '
        'Label_name_batteryVolt
        '
        resources.ApplyResources(Me.Label_name_batteryVolt, "Label_name_batteryVolt")
        Me.Label_name_batteryVolt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_batteryVolt.Name = "Label_name_batteryVolt"
        '
        'Button_chargeVolt
        '
        resources.ApplyResources(Me.Button_chargeVolt, "Button_chargeVolt")
        Me.Button_chargeVolt.ForeColor = System.Drawing.Color.Black
        Me.Button_chargeVolt.Name = "Button_chargeVolt"
        Me.Button_chargeVolt.UseVisualStyleBackColor = True
        '
        'Button_batteryVolt_DefaultSet
        '
        resources.ApplyResources(Me.Button_batteryVolt_DefaultSet, "Button_batteryVolt_DefaultSet")
        Me.Button_batteryVolt_DefaultSet.ForeColor = System.Drawing.Color.Black
        Me.Button_batteryVolt_DefaultSet.Name = "Button_batteryVolt_DefaultSet"
        Me.Button_batteryVolt_DefaultSet.UseVisualStyleBackColor = True
        '
        'Button_batteryVolt_SetAll
        '
        resources.ApplyResources(Me.Button_batteryVolt_SetAll, "Button_batteryVolt_SetAll")
        Me.Button_batteryVolt_SetAll.ForeColor = System.Drawing.Color.Black
        Me.Button_batteryVolt_SetAll.Name = "Button_batteryVolt_SetAll"
        Me.Button_batteryVolt_SetAll.UseVisualStyleBackColor = True
        '
        'Label_value_chargeVolt
        '
        resources.ApplyResources(Me.Label_value_chargeVolt, "Label_value_chargeVolt")
        Me.Label_value_chargeVolt.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_chargeVolt.Name = "Label_value_chargeVolt"
        '
        'Label_value_batteryVolt
        '
        resources.ApplyResources(Me.Label_value_batteryVolt, "Label_value_batteryVolt")
        Me.Label_value_batteryVolt.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_batteryVolt.Name = "Label_value_batteryVolt"
        '
        'Button_batteryVolt
        '
        resources.ApplyResources(Me.Button_batteryVolt, "Button_batteryVolt")
        Me.Button_batteryVolt.ForeColor = System.Drawing.Color.Black
        Me.Button_batteryVolt.Name = "Button_batteryVolt"
        Me.Button_batteryVolt.UseVisualStyleBackColor = True
        '
        'GroupBox_sensor
        '
        Me.GroupBox_sensor.Controls.Add(Me.NumericUpDown_sensor3)
        Me.GroupBox_sensor.Controls.Add(Me.NumericUpDown_sensor2)
        Me.GroupBox_sensor.Controls.Add(Me.NumericUpDown_sensor1)
        Me.GroupBox_sensor.Controls.Add(Me.Button_sensor_SetAll)
        Me.GroupBox_sensor.Controls.Add(Me.Button_sensor_DefaultSet)
        Me.GroupBox_sensor.Controls.Add(Me.Button_sensor3)
        Me.GroupBox_sensor.Controls.Add(Me.Button_sensor2)
        Me.GroupBox_sensor.Controls.Add(Me.Button_sensor1)
        Me.GroupBox_sensor.Controls.Add(Me.Label_value_sensor3)
        Me.GroupBox_sensor.Controls.Add(Me.Label_value_sensor2)
        Me.GroupBox_sensor.Controls.Add(Me.Label_value_sensor1)
        Me.GroupBox_sensor.Controls.Add(Me.Label_name_sensor3)
        Me.GroupBox_sensor.Controls.Add(Me.Label_name_sensor2)
        Me.GroupBox_sensor.Controls.Add(Me.Label_name_sensor1)
        resources.ApplyResources(Me.GroupBox_sensor, "GroupBox_sensor")
        Me.GroupBox_sensor.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_sensor.Name = "GroupBox_sensor"
        Me.GroupBox_sensor.TabStop = False
        '
        'NumericUpDown_sensor3
        '
        Me.NumericUpDown_sensor3.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_sensor3, "NumericUpDown_sensor3")
        Me.NumericUpDown_sensor3.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_sensor3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_sensor3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_sensor3.Name = "NumericUpDown_sensor3"
        Me.NumericUpDown_sensor3.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown_sensor2
        '
        Me.NumericUpDown_sensor2.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_sensor2, "NumericUpDown_sensor2")
        Me.NumericUpDown_sensor2.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_sensor2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_sensor2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_sensor2.Name = "NumericUpDown_sensor2"
        Me.NumericUpDown_sensor2.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown_sensor1
        '
        Me.NumericUpDown_sensor1.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_sensor1, "NumericUpDown_sensor1")
        Me.NumericUpDown_sensor1.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_sensor1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_sensor1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_sensor1.Name = "NumericUpDown_sensor1"
        Me.NumericUpDown_sensor1.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Button_sensor_SetAll
        '
        resources.ApplyResources(Me.Button_sensor_SetAll, "Button_sensor_SetAll")
        Me.Button_sensor_SetAll.ForeColor = System.Drawing.Color.Black
        Me.Button_sensor_SetAll.Name = "Button_sensor_SetAll"
        Me.Button_sensor_SetAll.UseVisualStyleBackColor = True
        '
        'Button_sensor_DefaultSet
        '
        resources.ApplyResources(Me.Button_sensor_DefaultSet, "Button_sensor_DefaultSet")
        Me.Button_sensor_DefaultSet.ForeColor = System.Drawing.Color.Black
        Me.Button_sensor_DefaultSet.Name = "Button_sensor_DefaultSet"
        Me.Button_sensor_DefaultSet.UseVisualStyleBackColor = True
        '
        'Button_sensor3
        '
        resources.ApplyResources(Me.Button_sensor3, "Button_sensor3")
        Me.Button_sensor3.ForeColor = System.Drawing.Color.Black
        Me.Button_sensor3.Name = "Button_sensor3"
        Me.Button_sensor3.UseVisualStyleBackColor = True
        '
        'Button_sensor2
        '
        resources.ApplyResources(Me.Button_sensor2, "Button_sensor2")
        Me.Button_sensor2.ForeColor = System.Drawing.Color.Black
        Me.Button_sensor2.Name = "Button_sensor2"
        Me.Button_sensor2.UseVisualStyleBackColor = True
        '
        'Button_sensor1
        '
        resources.ApplyResources(Me.Button_sensor1, "Button_sensor1")
        Me.Button_sensor1.ForeColor = System.Drawing.Color.Black
        Me.Button_sensor1.Name = "Button_sensor1"
        Me.Button_sensor1.UseVisualStyleBackColor = True
        '
        'Label_value_sensor3
        '
        resources.ApplyResources(Me.Label_value_sensor3, "Label_value_sensor3")
        Me.Label_value_sensor3.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_sensor3.Name = "Label_value_sensor3"
        '
        'Label_value_sensor2
        '
        resources.ApplyResources(Me.Label_value_sensor2, "Label_value_sensor2")
        Me.Label_value_sensor2.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_sensor2.Name = "Label_value_sensor2"
        '
        'Label_value_sensor1
        '
        resources.ApplyResources(Me.Label_value_sensor1, "Label_value_sensor1")
        Me.Label_value_sensor1.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_sensor1.Name = "Label_value_sensor1"
        '
        'Label_name_sensor3
        '
        resources.ApplyResources(Me.Label_name_sensor3, "Label_name_sensor3")
        Me.Label_name_sensor3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_sensor3.Name = "Label_name_sensor3"
        '
        'Label_name_sensor2
        '
        resources.ApplyResources(Me.Label_name_sensor2, "Label_name_sensor2")
        Me.Label_name_sensor2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_sensor2.Name = "Label_name_sensor2"
        '
        'Label_name_sensor1
        '
        resources.ApplyResources(Me.Label_name_sensor1, "Label_name_sensor1")
        Me.Label_name_sensor1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_sensor1.Name = "Label_name_sensor1"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox_PF)
        Me.Panel1.Controls.Add(Me.GroupBox_DC)
        Me.Panel1.Controls.Add(Me.GroupBox_current)
        Me.Panel1.Controls.Add(Me.GroupBox_GensVolts)
        Me.Panel1.Controls.Add(Me.GroupBox_sensor)
        Me.Panel1.Controls.Add(Me.GroupBox_batteryVolt)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox_PF
        '
        Me.GroupBox_PF.Controls.Add(Me.NumericUpDown_pf3)
        Me.GroupBox_PF.Controls.Add(Me.Label_name_pf3)
        Me.GroupBox_PF.Controls.Add(Me.Button_pf3)
        Me.GroupBox_PF.Controls.Add(Me.Label_value_pf3)
        Me.GroupBox_PF.Controls.Add(Me.NumericUpDown_pf2)
        Me.GroupBox_PF.Controls.Add(Me.NumericUpDown_pf1)
        Me.GroupBox_PF.Controls.Add(Me.Label_name_pf2)
        Me.GroupBox_PF.Controls.Add(Me.Label_name_pf1)
        Me.GroupBox_PF.Controls.Add(Me.Button_pf2)
        Me.GroupBox_PF.Controls.Add(Me.Button_pf_DefaultSet)
        Me.GroupBox_PF.Controls.Add(Me.Button_pf_SetAll)
        Me.GroupBox_PF.Controls.Add(Me.Label_value_pf2)
        Me.GroupBox_PF.Controls.Add(Me.Label_value_pf1)
        Me.GroupBox_PF.Controls.Add(Me.Button_pf1)
        resources.ApplyResources(Me.GroupBox_PF, "GroupBox_PF")
        Me.GroupBox_PF.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_PF.Name = "GroupBox_PF"
        Me.GroupBox_PF.TabStop = False
        '
        'NumericUpDown_pf3
        '
        Me.NumericUpDown_pf3.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDown_pf3, "NumericUpDown_pf3")
        Me.NumericUpDown_pf3.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_pf3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_pf3.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_pf3.Name = "NumericUpDown_pf3"
        Me.NumericUpDown_pf3.Value = New Decimal(New Integer() {80, 0, 0, 131072})
        '
        'Label_name_pf3
        '
        resources.ApplyResources(Me.Label_name_pf3, "Label_name_pf3")
        Me.Label_name_pf3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_pf3.Name = "Label_name_pf3"
        '
        'Button_pf3
        '
        resources.ApplyResources(Me.Button_pf3, "Button_pf3")
        Me.Button_pf3.ForeColor = System.Drawing.Color.Black
        Me.Button_pf3.Name = "Button_pf3"
        Me.Button_pf3.UseVisualStyleBackColor = True
        '
        'Label_value_pf3
        '
        resources.ApplyResources(Me.Label_value_pf3, "Label_value_pf3")
        Me.Label_value_pf3.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_pf3.Name = "Label_value_pf3"
        '
        'NumericUpDown_pf2
        '
        Me.NumericUpDown_pf2.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDown_pf2, "NumericUpDown_pf2")
        Me.NumericUpDown_pf2.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_pf2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_pf2.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_pf2.Name = "NumericUpDown_pf2"
        Me.NumericUpDown_pf2.Value = New Decimal(New Integer() {80, 0, 0, 131072})
        '
        'NumericUpDown_pf1
        '
        Me.NumericUpDown_pf1.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDown_pf1, "NumericUpDown_pf1")
        Me.NumericUpDown_pf1.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_pf1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_pf1.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_pf1.Name = "NumericUpDown_pf1"
        Me.NumericUpDown_pf1.Value = New Decimal(New Integer() {80, 0, 0, 131072})
        '
        'Label_name_pf2
        '
        resources.ApplyResources(Me.Label_name_pf2, "Label_name_pf2")
        Me.Label_name_pf2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_pf2.Name = "Label_name_pf2"
        '
        'Label_name_pf1
        '
        resources.ApplyResources(Me.Label_name_pf1, "Label_name_pf1")
        Me.Label_name_pf1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_pf1.Name = "Label_name_pf1"
        '
        'Button_pf2
        '
        resources.ApplyResources(Me.Button_pf2, "Button_pf2")
        Me.Button_pf2.ForeColor = System.Drawing.Color.Black
        Me.Button_pf2.Name = "Button_pf2"
        Me.Button_pf2.UseVisualStyleBackColor = True
        '
        'Button_pf_DefaultSet
        '
        resources.ApplyResources(Me.Button_pf_DefaultSet, "Button_pf_DefaultSet")
        Me.Button_pf_DefaultSet.ForeColor = System.Drawing.Color.Black
        Me.Button_pf_DefaultSet.Name = "Button_pf_DefaultSet"
        Me.Button_pf_DefaultSet.UseVisualStyleBackColor = True
        '
        'Button_pf_SetAll
        '
        resources.ApplyResources(Me.Button_pf_SetAll, "Button_pf_SetAll")
        Me.Button_pf_SetAll.ForeColor = System.Drawing.Color.Black
        Me.Button_pf_SetAll.Name = "Button_pf_SetAll"
        Me.Button_pf_SetAll.UseVisualStyleBackColor = True
        '
        'Label_value_pf2
        '
        resources.ApplyResources(Me.Label_value_pf2, "Label_value_pf2")
        Me.Label_value_pf2.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_pf2.Name = "Label_value_pf2"
        '
        'Label_value_pf1
        '
        resources.ApplyResources(Me.Label_value_pf1, "Label_value_pf1")
        Me.Label_value_pf1.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_pf1.Name = "Label_value_pf1"
        '
        'Button_pf1
        '
        resources.ApplyResources(Me.Button_pf1, "Button_pf1")
        Me.Button_pf1.ForeColor = System.Drawing.Color.Black
        Me.Button_pf1.Name = "Button_pf1"
        Me.Button_pf1.UseVisualStyleBackColor = True
        '
        'GroupBox_DC
        '
        Me.GroupBox_DC.Controls.Add(Me.NumericUpDown_DC_Current)
        Me.GroupBox_DC.Controls.Add(Me.NumericUpDown_DC_Voltage)
        Me.GroupBox_DC.Controls.Add(Me.Label_name_DC_Current)
        Me.GroupBox_DC.Controls.Add(Me.Label_name_DC_Voltage)
        Me.GroupBox_DC.Controls.Add(Me.Button_DC_Current)
        Me.GroupBox_DC.Controls.Add(Me.Button_DC_DefaultSet)
        Me.GroupBox_DC.Controls.Add(Me.Button_DC_SetAll)
        Me.GroupBox_DC.Controls.Add(Me.Label_value_DC_Current)
        Me.GroupBox_DC.Controls.Add(Me.Label_value_DC_Voltage)
        Me.GroupBox_DC.Controls.Add(Me.Button_DC_Voltage)
        resources.ApplyResources(Me.GroupBox_DC, "GroupBox_DC")
        Me.GroupBox_DC.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_DC.Name = "GroupBox_DC"
        Me.GroupBox_DC.TabStop = False
        '
        'NumericUpDown_DC_Current
        '
        Me.NumericUpDown_DC_Current.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDown_DC_Current, "NumericUpDown_DC_Current")
        Me.NumericUpDown_DC_Current.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_DC_Current.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_DC_Current.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_DC_Current.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_DC_Current.Name = "NumericUpDown_DC_Current"
        Me.NumericUpDown_DC_Current.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'NumericUpDown_DC_Voltage
        '
        Me.NumericUpDown_DC_Voltage.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_DC_Voltage, "NumericUpDown_DC_Voltage")
        Me.NumericUpDown_DC_Voltage.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_DC_Voltage.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_DC_Voltage.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown_DC_Voltage.Name = "NumericUpDown_DC_Voltage"
        Me.NumericUpDown_DC_Voltage.Value = New Decimal(New Integer() {480, 0, 0, 65536})
        '
        'Label_name_DC_Current
        '
        resources.ApplyResources(Me.Label_name_DC_Current, "Label_name_DC_Current")
        Me.Label_name_DC_Current.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_DC_Current.Name = "Label_name_DC_Current"
        '
        'Label_name_DC_Voltage
        '
        resources.ApplyResources(Me.Label_name_DC_Voltage, "Label_name_DC_Voltage")
        Me.Label_name_DC_Voltage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_DC_Voltage.Name = "Label_name_DC_Voltage"
        '
        'Button_DC_Current
        '
        resources.ApplyResources(Me.Button_DC_Current, "Button_DC_Current")
        Me.Button_DC_Current.ForeColor = System.Drawing.Color.Black
        Me.Button_DC_Current.Name = "Button_DC_Current"
        Me.Button_DC_Current.UseVisualStyleBackColor = True
        '
        'Button_DC_DefaultSet
        '
        resources.ApplyResources(Me.Button_DC_DefaultSet, "Button_DC_DefaultSet")
        Me.Button_DC_DefaultSet.ForeColor = System.Drawing.Color.Black
        Me.Button_DC_DefaultSet.Name = "Button_DC_DefaultSet"
        Me.Button_DC_DefaultSet.UseVisualStyleBackColor = True
        '
        'Button_DC_SetAll
        '
        resources.ApplyResources(Me.Button_DC_SetAll, "Button_DC_SetAll")
        Me.Button_DC_SetAll.ForeColor = System.Drawing.Color.Black
        Me.Button_DC_SetAll.Name = "Button_DC_SetAll"
        Me.Button_DC_SetAll.UseVisualStyleBackColor = True
        '
        'Label_value_DC_Current
        '
        resources.ApplyResources(Me.Label_value_DC_Current, "Label_value_DC_Current")
        Me.Label_value_DC_Current.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_DC_Current.Name = "Label_value_DC_Current"
        '
        'Label_value_DC_Voltage
        '
        resources.ApplyResources(Me.Label_value_DC_Voltage, "Label_value_DC_Voltage")
        Me.Label_value_DC_Voltage.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_DC_Voltage.Name = "Label_value_DC_Voltage"
        '
        'Button_DC_Voltage
        '
        resources.ApplyResources(Me.Button_DC_Voltage, "Button_DC_Voltage")
        Me.Button_DC_Voltage.ForeColor = System.Drawing.Color.Black
        Me.Button_DC_Voltage.Name = "Button_DC_Voltage"
        Me.Button_DC_Voltage.UseVisualStyleBackColor = True
        '
        'GroupBox_current
        '
        Me.GroupBox_current.Controls.Add(Me.NumericUpDown_Ic)
        Me.GroupBox_current.Controls.Add(Me.NumericUpDown_Ib)
        Me.GroupBox_current.Controls.Add(Me.NumericUpDown_Ia)
        Me.GroupBox_current.Controls.Add(Me.Button_current_SetAll)
        Me.GroupBox_current.Controls.Add(Me.Button_current_DefaultSet)
        Me.GroupBox_current.Controls.Add(Me.Button_Ic)
        Me.GroupBox_current.Controls.Add(Me.Button_Ib)
        Me.GroupBox_current.Controls.Add(Me.Button_Ia)
        Me.GroupBox_current.Controls.Add(Me.Label_value_Ic)
        Me.GroupBox_current.Controls.Add(Me.Label_value_Ib)
        Me.GroupBox_current.Controls.Add(Me.Label_value_Ia)
        Me.GroupBox_current.Controls.Add(Me.Label_name_Ic)
        Me.GroupBox_current.Controls.Add(Me.Label_name_Ib)
        Me.GroupBox_current.Controls.Add(Me.Label_name_Ia)
        resources.ApplyResources(Me.GroupBox_current, "GroupBox_current")
        Me.GroupBox_current.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_current.Name = "GroupBox_current"
        Me.GroupBox_current.TabStop = False
        '
        'NumericUpDown_Ic
        '
        Me.NumericUpDown_Ic.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_Ic, "NumericUpDown_Ic")
        Me.NumericUpDown_Ic.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_Ic.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Ic.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_Ic.Name = "NumericUpDown_Ic"
        Me.NumericUpDown_Ic.Value = New Decimal(New Integer() {5000, 0, 0, 65536})
        '
        'NumericUpDown_Ib
        '
        Me.NumericUpDown_Ib.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_Ib, "NumericUpDown_Ib")
        Me.NumericUpDown_Ib.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_Ib.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Ib.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_Ib.Name = "NumericUpDown_Ib"
        Me.NumericUpDown_Ib.Value = New Decimal(New Integer() {5000, 0, 0, 65536})
        '
        'NumericUpDown_Ia
        '
        Me.NumericUpDown_Ia.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_Ia, "NumericUpDown_Ia")
        Me.NumericUpDown_Ia.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_Ia.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Ia.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_Ia.Name = "NumericUpDown_Ia"
        Me.NumericUpDown_Ia.Value = New Decimal(New Integer() {5000, 0, 0, 65536})
        '
        'Button_current_SetAll
        '
        resources.ApplyResources(Me.Button_current_SetAll, "Button_current_SetAll")
        Me.Button_current_SetAll.ForeColor = System.Drawing.Color.Black
        Me.Button_current_SetAll.Name = "Button_current_SetAll"
        Me.Button_current_SetAll.UseVisualStyleBackColor = True
        '
        'Button_current_DefaultSet
        '
        resources.ApplyResources(Me.Button_current_DefaultSet, "Button_current_DefaultSet")
        Me.Button_current_DefaultSet.ForeColor = System.Drawing.Color.Black
        Me.Button_current_DefaultSet.Name = "Button_current_DefaultSet"
        Me.Button_current_DefaultSet.UseVisualStyleBackColor = True
        '
        'Button_Ic
        '
        resources.ApplyResources(Me.Button_Ic, "Button_Ic")
        Me.Button_Ic.ForeColor = System.Drawing.Color.Black
        Me.Button_Ic.Name = "Button_Ic"
        Me.Button_Ic.UseVisualStyleBackColor = True
        '
        'Button_Ib
        '
        resources.ApplyResources(Me.Button_Ib, "Button_Ib")
        Me.Button_Ib.ForeColor = System.Drawing.Color.Black
        Me.Button_Ib.Name = "Button_Ib"
        Me.Button_Ib.UseVisualStyleBackColor = True
        '
        'Button_Ia
        '
        resources.ApplyResources(Me.Button_Ia, "Button_Ia")
        Me.Button_Ia.ForeColor = System.Drawing.Color.Black
        Me.Button_Ia.Name = "Button_Ia"
        Me.Button_Ia.UseVisualStyleBackColor = True
        '
        'Label_value_Ic
        '
        resources.ApplyResources(Me.Label_value_Ic, "Label_value_Ic")
        Me.Label_value_Ic.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_Ic.Name = "Label_value_Ic"
        '
        'Label_value_Ib
        '
        resources.ApplyResources(Me.Label_value_Ib, "Label_value_Ib")
        Me.Label_value_Ib.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_Ib.Name = "Label_value_Ib"
        '
        'Label_value_Ia
        '
        resources.ApplyResources(Me.Label_value_Ia, "Label_value_Ia")
        Me.Label_value_Ia.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_Ia.Name = "Label_value_Ia"
        '
        'Label_name_Ic
        '
        resources.ApplyResources(Me.Label_name_Ic, "Label_name_Ic")
        Me.Label_name_Ic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_Ic.Name = "Label_name_Ic"
        '
        'Label_name_Ib
        '
        resources.ApplyResources(Me.Label_name_Ib, "Label_name_Ib")
        Me.Label_name_Ib.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_Ib.Name = "Label_name_Ib"
        '
        'Label_name_Ia
        '
        resources.ApplyResources(Me.Label_name_Ia, "Label_name_Ia")
        Me.Label_name_Ia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_Ia.Name = "Label_name_Ia"
        '
        'GroupBox_GensVolts
        '
        Me.GroupBox_GensVolts.Controls.Add(Me.NumericUpDown_Uc)
        Me.GroupBox_GensVolts.Controls.Add(Me.NumericUpDown_Ub)
        Me.GroupBox_GensVolts.Controls.Add(Me.NumericUpDown_Ua)
        Me.GroupBox_GensVolts.Controls.Add(Me.Button_GensVolts_SetAll)
        Me.GroupBox_GensVolts.Controls.Add(Me.Button_GensVolts_DefaultSet)
        Me.GroupBox_GensVolts.Controls.Add(Me.Button_Uc)
        Me.GroupBox_GensVolts.Controls.Add(Me.Button_Ub)
        Me.GroupBox_GensVolts.Controls.Add(Me.Button_Ua)
        Me.GroupBox_GensVolts.Controls.Add(Me.Label_value_Uc)
        Me.GroupBox_GensVolts.Controls.Add(Me.Label_value_Ub)
        Me.GroupBox_GensVolts.Controls.Add(Me.Label_value_Ua)
        Me.GroupBox_GensVolts.Controls.Add(Me.Label_name_Uc)
        Me.GroupBox_GensVolts.Controls.Add(Me.Label_name_Ub)
        Me.GroupBox_GensVolts.Controls.Add(Me.Label_name_Ua)
        resources.ApplyResources(Me.GroupBox_GensVolts, "GroupBox_GensVolts")
        Me.GroupBox_GensVolts.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_GensVolts.Name = "GroupBox_GensVolts"
        Me.GroupBox_GensVolts.TabStop = False
        '
        'NumericUpDown_Uc
        '
        resources.ApplyResources(Me.NumericUpDown_Uc, "NumericUpDown_Uc")
        Me.NumericUpDown_Uc.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_Uc.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_Uc.Name = "NumericUpDown_Uc"
        Me.NumericUpDown_Uc.Value = New Decimal(New Integer() {220, 0, 0, 0})
        '
        'NumericUpDown_Ub
        '
        resources.ApplyResources(Me.NumericUpDown_Ub, "NumericUpDown_Ub")
        Me.NumericUpDown_Ub.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_Ub.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_Ub.Name = "NumericUpDown_Ub"
        Me.NumericUpDown_Ub.Value = New Decimal(New Integer() {220, 0, 0, 0})
        '
        'NumericUpDown_Ua
        '
        resources.ApplyResources(Me.NumericUpDown_Ua, "NumericUpDown_Ua")
        Me.NumericUpDown_Ua.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_Ua.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_Ua.Name = "NumericUpDown_Ua"
        Me.NumericUpDown_Ua.Value = New Decimal(New Integer() {220, 0, 0, 0})
        '
        'Button_GensVolts_SetAll
        '
        resources.ApplyResources(Me.Button_GensVolts_SetAll, "Button_GensVolts_SetAll")
        Me.Button_GensVolts_SetAll.ForeColor = System.Drawing.Color.Black
        Me.Button_GensVolts_SetAll.Name = "Button_GensVolts_SetAll"
        Me.Button_GensVolts_SetAll.UseVisualStyleBackColor = True
        '
        'Button_GensVolts_DefaultSet
        '
        resources.ApplyResources(Me.Button_GensVolts_DefaultSet, "Button_GensVolts_DefaultSet")
        Me.Button_GensVolts_DefaultSet.ForeColor = System.Drawing.Color.Black
        Me.Button_GensVolts_DefaultSet.Name = "Button_GensVolts_DefaultSet"
        Me.Button_GensVolts_DefaultSet.UseVisualStyleBackColor = True
        '
        'Button_Uc
        '
        resources.ApplyResources(Me.Button_Uc, "Button_Uc")
        Me.Button_Uc.ForeColor = System.Drawing.Color.Black
        Me.Button_Uc.Name = "Button_Uc"
        Me.Button_Uc.UseVisualStyleBackColor = True
        '
        'Button_Ub
        '
        resources.ApplyResources(Me.Button_Ub, "Button_Ub")
        Me.Button_Ub.ForeColor = System.Drawing.Color.Black
        Me.Button_Ub.Name = "Button_Ub"
        Me.Button_Ub.UseVisualStyleBackColor = True
        '
        'Button_Ua
        '
        resources.ApplyResources(Me.Button_Ua, "Button_Ua")
        Me.Button_Ua.ForeColor = System.Drawing.Color.Black
        Me.Button_Ua.Name = "Button_Ua"
        Me.Button_Ua.UseVisualStyleBackColor = True
        '
        'Label_value_Uc
        '
        resources.ApplyResources(Me.Label_value_Uc, "Label_value_Uc")
        Me.Label_value_Uc.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_Uc.Name = "Label_value_Uc"
        '
        'Label_value_Ub
        '
        resources.ApplyResources(Me.Label_value_Ub, "Label_value_Ub")
        Me.Label_value_Ub.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_Ub.Name = "Label_value_Ub"
        '
        'Label_value_Ua
        '
        resources.ApplyResources(Me.Label_value_Ua, "Label_value_Ua")
        Me.Label_value_Ua.ForeColor = System.Drawing.Color.Purple
        Me.Label_value_Ua.Name = "Label_value_Ua"
        '
        'Label_name_Uc
        '
        resources.ApplyResources(Me.Label_name_Uc, "Label_name_Uc")
        Me.Label_name_Uc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_Uc.Name = "Label_name_Uc"
        '
        'Label_name_Ub
        '
        resources.ApplyResources(Me.Label_name_Ub, "Label_name_Ub")
        Me.Label_name_Ub.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_Ub.Name = "Label_name_Ub"
        '
        'Label_name_Ua
        '
        resources.ApplyResources(Me.Label_name_Ua, "Label_name_Ua")
        Me.Label_name_Ua.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_Ua.Name = "Label_name_Ua"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkRate = 200
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Frm_Calibrate_VoltCurrent
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Calibrate_VoltCurrent"
        Me.GroupBox_batteryVolt.ResumeLayout(False)
        Me.GroupBox_batteryVolt.PerformLayout()
        CType(Me.NumericUpDown_chargeVolt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_batteryVolt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_sensor.ResumeLayout(False)
        Me.GroupBox_sensor.PerformLayout()
        CType(Me.NumericUpDown_sensor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_sensor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_sensor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox_PF.ResumeLayout(False)
        Me.GroupBox_PF.PerformLayout()
        CType(Me.NumericUpDown_pf3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_pf2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_pf1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_DC.ResumeLayout(False)
        Me.GroupBox_DC.PerformLayout()
        CType(Me.NumericUpDown_DC_Current, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_DC_Voltage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_current.ResumeLayout(False)
        Me.GroupBox_current.PerformLayout()
        CType(Me.NumericUpDown_Ic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_GensVolts.ResumeLayout(False)
        Me.GroupBox_GensVolts.PerformLayout()
        CType(Me.NumericUpDown_Uc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ua, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TmrDisplay As System.Windows.Forms.Timer
    Friend WithEvents GroupBox_batteryVolt As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_sensor As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_sensor1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_sensor1 As System.Windows.Forms.Button
    Friend WithEvents Label_value_sensor1 As System.Windows.Forms.Label
    Friend WithEvents Label_name_sensor1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_chargeVolt As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_batteryVolt As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_name_batteryVolt As System.Windows.Forms.Label
    Friend WithEvents Button_chargeVolt As System.Windows.Forms.Button
    Friend WithEvents Label_value_batteryVolt As System.Windows.Forms.Label
    Friend WithEvents Button_batteryVolt As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown_sensor3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_sensor2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_sensor3 As System.Windows.Forms.Button
    Friend WithEvents Button_sensor2 As System.Windows.Forms.Button
    Friend WithEvents Label_value_sensor3 As System.Windows.Forms.Label
    Friend WithEvents Label_value_sensor2 As System.Windows.Forms.Label
    Friend WithEvents Label_name_sensor3 As System.Windows.Forms.Label
    Friend WithEvents Label_name_sensor2 As System.Windows.Forms.Label
    Friend WithEvents Label_chargeVolt As System.Windows.Forms.Label
    Friend WithEvents Label_value_chargeVolt As System.Windows.Forms.Label
    Friend WithEvents Button_sensor_SetAll As System.Windows.Forms.Button
    Friend WithEvents Button_batteryVolt_DefaultSet As System.Windows.Forms.Button
    Friend WithEvents Button_batteryVolt_SetAll As System.Windows.Forms.Button
    Friend WithEvents Button_sensor_DefaultSet As System.Windows.Forms.Button
    Friend WithEvents GroupBox_current As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown_Ic As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Ib As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Ia As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_current_SetAll As System.Windows.Forms.Button
    Friend WithEvents Button_current_DefaultSet As System.Windows.Forms.Button
    Friend WithEvents Button_Ic As System.Windows.Forms.Button
    Friend WithEvents Button_Ib As System.Windows.Forms.Button
    Friend WithEvents Button_Ia As System.Windows.Forms.Button
    Friend WithEvents Label_value_Ic As System.Windows.Forms.Label
    Friend WithEvents Label_value_Ib As System.Windows.Forms.Label
    Friend WithEvents Label_value_Ia As System.Windows.Forms.Label
    Friend WithEvents Label_name_Ic As System.Windows.Forms.Label
    Friend WithEvents Label_name_Ib As System.Windows.Forms.Label
    Friend WithEvents Label_name_Ia As System.Windows.Forms.Label
    Friend WithEvents GroupBox_GensVolts As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown_Uc As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Ub As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Ua As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_GensVolts_SetAll As System.Windows.Forms.Button
    Friend WithEvents Button_GensVolts_DefaultSet As System.Windows.Forms.Button
    Friend WithEvents Button_Uc As System.Windows.Forms.Button
    Friend WithEvents Button_Ub As System.Windows.Forms.Button
    Friend WithEvents Button_Ua As System.Windows.Forms.Button
    Friend WithEvents Label_value_Uc As System.Windows.Forms.Label
    Friend WithEvents Label_value_Ub As System.Windows.Forms.Label
    Friend WithEvents Label_value_Ua As System.Windows.Forms.Label
    Friend WithEvents Label_name_Uc As System.Windows.Forms.Label
    Friend WithEvents Label_name_Ub As System.Windows.Forms.Label
    Friend WithEvents Label_name_Ua As System.Windows.Forms.Label
    Friend WithEvents GroupBox_DC As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown_DC_Current As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_DC_Voltage As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_name_DC_Current As System.Windows.Forms.Label
    Friend WithEvents Label_name_DC_Voltage As System.Windows.Forms.Label
    Friend WithEvents Button_DC_Current As System.Windows.Forms.Button
    Friend WithEvents Button_DC_DefaultSet As System.Windows.Forms.Button
    Friend WithEvents Button_DC_SetAll As System.Windows.Forms.Button
    Friend WithEvents Label_value_DC_Current As System.Windows.Forms.Label
    Friend WithEvents Label_value_DC_Voltage As System.Windows.Forms.Label
    Friend WithEvents Button_DC_Voltage As System.Windows.Forms.Button
    Friend WithEvents GroupBox_PF As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown_pf3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_name_pf3 As System.Windows.Forms.Label
    Friend WithEvents Button_pf3 As System.Windows.Forms.Button
    Friend WithEvents Label_value_pf3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_pf2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_pf1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_name_pf2 As System.Windows.Forms.Label
    Friend WithEvents Label_name_pf1 As System.Windows.Forms.Label
    Friend WithEvents Button_pf2 As System.Windows.Forms.Button
    Friend WithEvents Button_pf_DefaultSet As System.Windows.Forms.Button
    Friend WithEvents Button_pf_SetAll As System.Windows.Forms.Button
    Friend WithEvents Label_value_pf2 As System.Windows.Forms.Label
    Friend WithEvents Label_value_pf1 As System.Windows.Forms.Label
    Friend WithEvents Button_pf1 As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
