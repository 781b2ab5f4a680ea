<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Engine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Engine))
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupBox_fuelTankCapacitySet = New System.Windows.Forms.GroupBox
        Me.CheckBox_fuelTankCapacity = New System.Windows.Forms.CheckBox
        Me.Panel_fuelTankCapacity = New System.Windows.Forms.Panel
        Me.NumericUpDown_fuelTankCapacity = New System.Windows.Forms.NumericUpDown
        Me.TrackBar_fuelTankCapacity = New System.Windows.Forms.TrackBar
        Me.Label_value_fuelTankCapacity = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label_unit_fuelTankCapacity = New System.Windows.Forms.Label
        Me.Label_name_fuelTankCapacity = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBox_waterTemp = New System.Windows.Forms.ComboBox
        Me.Label_introduction_waterTemp = New System.Windows.Forms.Label
        Me.Label_name_waterTemp = New System.Windows.Forms.Label
        Me.ComboBox_OilPressSensorRelation = New System.Windows.Forms.ComboBox
        Me.ComboBox_fuelLevelSensorRelation = New System.Windows.Forms.ComboBox
        Me.Label_introduction_oilPressSensor = New System.Windows.Forms.Label
        Me.Label_introduction_fuelPumb = New System.Windows.Forms.Label
        Me.Label_name_fuelLevelSensorRelation = New System.Windows.Forms.Label
        Me.Label_name_OilPressSensorRelation = New System.Windows.Forms.Label
        Me.GroupBox_pump = New System.Windows.Forms.GroupBox
        Me.Panel_FuelPumOn_MaxTime = New System.Windows.Forms.Panel
        Me.NumericUpDown_FuelPumOn_MaxTime = New System.Windows.Forms.NumericUpDown
        Me.TrackBar_FuelPumOn_MaxTime = New System.Windows.Forms.TrackBar
        Me.Label_value_FuelPumOn_MaxTime = New System.Windows.Forms.Label
        Me.Label_unit_FuelPumOn_MaxTime = New System.Windows.Forms.Label
        Me.Label_range_FuelPumOn_MaxTime = New System.Windows.Forms.Label
        Me.Label_name_FuelPumOn_MaxTime = New System.Windows.Forms.Label
        Me.CheckBox_FuelPumpConfig = New System.Windows.Forms.CheckBox
        Me.Panel_FuelPumpOff = New System.Windows.Forms.Panel
        Me.NumericUpDown_FuelPumpOff = New System.Windows.Forms.NumericUpDown
        Me.TrackBar_FuelPumpOff = New System.Windows.Forms.TrackBar
        Me.Label_value_FuelPumpOff = New System.Windows.Forms.Label
        Me.Label_unit_FuelPumpOff = New System.Windows.Forms.Label
        Me.Label_range_FuelPumpOff = New System.Windows.Forms.Label
        Me.Label_name_FuelPumpOff = New System.Windows.Forms.Label
        Me.Panel_FuelPumpOn = New System.Windows.Forms.Panel
        Me.NumericUpDown_FuelPumpOn = New System.Windows.Forms.NumericUpDown
        Me.TrackBar_FuelPumpOn = New System.Windows.Forms.TrackBar
        Me.Label_value_FuelPumpOn = New System.Windows.Forms.Label
        Me.Label_range_FuelPumpOn = New System.Windows.Forms.Label
        Me.Label_unit_FuelPumpOn = New System.Windows.Forms.Label
        Me.Label_name_FuelPumpOn = New System.Windows.Forms.Label
        Me.GroupBox_start = New System.Windows.Forms.GroupBox
        Me.Label_range_startNum = New System.Windows.Forms.Label
        Me.Label_name_startNum = New System.Windows.Forms.Label
        Me.NumericUpDown_startNum = New System.Windows.Forms.NumericUpDown
        Me.GroupBox_successOption = New System.Windows.Forms.GroupBox
        Me.CheckBox_disCrankSpeed = New System.Windows.Forms.CheckBox
        Me.CheckBox_disCrankFreq = New System.Windows.Forms.CheckBox
        Me.CheckBox_disCrankDcVolt = New System.Windows.Forms.CheckBox
        Me.Panel_disCrankDcVolt = New System.Windows.Forms.Panel
        Me.NumericUpDown_disCrankDcVolt = New System.Windows.Forms.NumericUpDown
        Me.TrackBar_disCrankDcVolt = New System.Windows.Forms.TrackBar
        Me.Label_unit_disCrankDcVolt = New System.Windows.Forms.Label
        Me.Label_range_disCrankDcVolt = New System.Windows.Forms.Label
        Me.Label_value_disCrankDcVolt = New System.Windows.Forms.Label
        Me.Panel_disCrankFreq = New System.Windows.Forms.Panel
        Me.Label_range_disCrankFreq = New System.Windows.Forms.Label
        Me.NumericUpDown_disCrankFreq = New System.Windows.Forms.NumericUpDown
        Me.TrackBar_disCrankFreq = New System.Windows.Forms.TrackBar
        Me.Label_uint_disCrankFreq = New System.Windows.Forms.Label
        Me.Label_value_disCrankFreq = New System.Windows.Forms.Label
        Me.CheckBox_disCrankOilPress = New System.Windows.Forms.CheckBox
        Me.Panel_disCrankSpeed = New System.Windows.Forms.Panel
        Me.Label_range_disCrankSpeed = New System.Windows.Forms.Label
        Me.NumericUpDown_disCrankSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label_value_disCrankSpeed = New System.Windows.Forms.Label
        Me.Label_unit_disCrankSpeed = New System.Windows.Forms.Label
        Me.TrackBar_disCrankSpeed = New System.Windows.Forms.TrackBar
        Me.Panel_disCrankOilPress = New System.Windows.Forms.Panel
        Me.NumericUpDown_disCrankOilPress = New System.Windows.Forms.NumericUpDown
        Me.TrackBar_disCrankOilPress = New System.Windows.Forms.TrackBar
        Me.Label_unit_disCrankOilPress = New System.Windows.Forms.Label
        Me.Label_range_disCrankOilPress = New System.Windows.Forms.Label
        Me.Label_value_disCrankOilPress = New System.Windows.Forms.Label
        Me.GroupBox_engineOption = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.NumericUpDown_loadSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label_range_loadSpeed = New System.Windows.Forms.Label
        Me.Label_value_loadSpeed = New System.Windows.Forms.Label
        Me.Label_name_loadSpeed = New System.Windows.Forms.Label
        Me.TrackBar_loadSpeed = New System.Windows.Forms.TrackBar
        Me.Label_unit_loadSpeed = New System.Windows.Forms.Label
        Me.Panel_ecu = New System.Windows.Forms.Panel
        Me.Label_name_spn = New System.Windows.Forms.Label
        Me.ComboBox_spn = New System.Windows.Forms.ComboBox
        Me.Label_name_engineType = New System.Windows.Forms.Label
        Me.ComboBox_engineType = New System.Windows.Forms.ComboBox
        Me.CheckBox_fastLoad = New System.Windows.Forms.CheckBox
        Me.Panel_Teeth = New System.Windows.Forms.Panel
        Me.Label_name_teeth = New System.Windows.Forms.Label
        Me.Label_range_teeth = New System.Windows.Forms.Label
        Me.NumericUpDown_teeth = New System.Windows.Forms.NumericUpDown
        Me.Panel_ratedSpeed = New System.Windows.Forms.Panel
        Me.NumericUpDown_ratedSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label_range_ratedSpeed = New System.Windows.Forms.Label
        Me.Label_value_ratedSpeed = New System.Windows.Forms.Label
        Me.Label_name_ratedSpeed = New System.Windows.Forms.Label
        Me.TrackBar_ratedSpeed = New System.Windows.Forms.TrackBar
        Me.Label_unit_ratedSpeed = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        Me.GroupBox_fuelTankCapacitySet.SuspendLayout()
        Me.Panel_fuelTankCapacity.SuspendLayout()
        CType(Me.NumericUpDown_fuelTankCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_fuelTankCapacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox_pump.SuspendLayout()
        Me.Panel_FuelPumOn_MaxTime.SuspendLayout()
        CType(Me.NumericUpDown_FuelPumOn_MaxTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_FuelPumOn_MaxTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_FuelPumpOff.SuspendLayout()
        CType(Me.NumericUpDown_FuelPumpOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_FuelPumpOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_FuelPumpOn.SuspendLayout()
        CType(Me.NumericUpDown_FuelPumpOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_FuelPumpOn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_start.SuspendLayout()
        CType(Me.NumericUpDown_startNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_successOption.SuspendLayout()
        Me.Panel_disCrankDcVolt.SuspendLayout()
        CType(Me.NumericUpDown_disCrankDcVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_disCrankDcVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_disCrankFreq.SuspendLayout()
        CType(Me.NumericUpDown_disCrankFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_disCrankFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_disCrankSpeed.SuspendLayout()
        CType(Me.NumericUpDown_disCrankSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_disCrankSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_disCrankOilPress.SuspendLayout()
        CType(Me.NumericUpDown_disCrankOilPress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_disCrankOilPress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_engineOption.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown_loadSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_loadSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ecu.SuspendLayout()
        Me.Panel_Teeth.SuspendLayout()
        CType(Me.NumericUpDown_teeth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ratedSpeed.SuspendLayout()
        CType(Me.NumericUpDown_ratedSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ratedSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.GroupBox_fuelTankCapacitySet)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.GroupBox_pump)
        Me.Panel2.Controls.Add(Me.GroupBox_start)
        Me.Panel2.Controls.Add(Me.GroupBox_engineOption)
        Me.Panel2.Name = "Panel2"
        '
        'GroupBox_fuelTankCapacitySet
        '
        Me.GroupBox_fuelTankCapacitySet.Controls.Add(Me.CheckBox_fuelTankCapacity)
        Me.GroupBox_fuelTankCapacitySet.Controls.Add(Me.Panel_fuelTankCapacity)
        resources.ApplyResources(Me.GroupBox_fuelTankCapacitySet, "GroupBox_fuelTankCapacitySet")
        Me.GroupBox_fuelTankCapacitySet.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_fuelTankCapacitySet.Name = "GroupBox_fuelTankCapacitySet"
        Me.GroupBox_fuelTankCapacitySet.TabStop = False
        '
        'CheckBox_fuelTankCapacity
        '
        resources.ApplyResources(Me.CheckBox_fuelTankCapacity, "CheckBox_fuelTankCapacity")
        Me.CheckBox_fuelTankCapacity.Name = "CheckBox_fuelTankCapacity"
        Me.CheckBox_fuelTankCapacity.UseVisualStyleBackColor = True
        '
        'Panel_fuelTankCapacity
        '
        Me.Panel_fuelTankCapacity.Controls.Add(Me.NumericUpDown_fuelTankCapacity)
        Me.Panel_fuelTankCapacity.Controls.Add(Me.TrackBar_fuelTankCapacity)
        Me.Panel_fuelTankCapacity.Controls.Add(Me.Label_value_fuelTankCapacity)
        Me.Panel_fuelTankCapacity.Controls.Add(Me.Label6)
        Me.Panel_fuelTankCapacity.Controls.Add(Me.Label_unit_fuelTankCapacity)
        Me.Panel_fuelTankCapacity.Controls.Add(Me.Label_name_fuelTankCapacity)
        resources.ApplyResources(Me.Panel_fuelTankCapacity, "Panel_fuelTankCapacity")
        Me.Panel_fuelTankCapacity.Name = "Panel_fuelTankCapacity"
        '
        'NumericUpDown_fuelTankCapacity
        '
        resources.ApplyResources(Me.NumericUpDown_fuelTankCapacity, "NumericUpDown_fuelTankCapacity")
        Me.NumericUpDown_fuelTankCapacity.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_fuelTankCapacity.Name = "NumericUpDown_fuelTankCapacity"
        '
        'TrackBar_fuelTankCapacity
        '
        resources.ApplyResources(Me.TrackBar_fuelTankCapacity, "TrackBar_fuelTankCapacity")
        Me.TrackBar_fuelTankCapacity.LargeChange = 1
        Me.TrackBar_fuelTankCapacity.Maximum = 10000
        Me.TrackBar_fuelTankCapacity.Name = "TrackBar_fuelTankCapacity"
        Me.TrackBar_fuelTankCapacity.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_fuelTankCapacity
        '
        resources.ApplyResources(Me.Label_value_fuelTankCapacity, "Label_value_fuelTankCapacity")
        Me.Label_value_fuelTankCapacity.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_fuelTankCapacity.Name = "Label_value_fuelTankCapacity"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Name = "Label6"
        '
        'Label_unit_fuelTankCapacity
        '
        resources.ApplyResources(Me.Label_unit_fuelTankCapacity, "Label_unit_fuelTankCapacity")
        Me.Label_unit_fuelTankCapacity.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_fuelTankCapacity.Name = "Label_unit_fuelTankCapacity"
        '
        'Label_name_fuelTankCapacity
        '
        resources.ApplyResources(Me.Label_name_fuelTankCapacity, "Label_name_fuelTankCapacity")
        Me.Label_name_fuelTankCapacity.ForeColor = System.Drawing.Color.Black
        Me.Label_name_fuelTankCapacity.Name = "Label_name_fuelTankCapacity"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox_waterTemp)
        Me.GroupBox3.Controls.Add(Me.Label_introduction_waterTemp)
        Me.GroupBox3.Controls.Add(Me.Label_name_waterTemp)
        Me.GroupBox3.Controls.Add(Me.ComboBox_OilPressSensorRelation)
        Me.GroupBox3.Controls.Add(Me.ComboBox_fuelLevelSensorRelation)
        Me.GroupBox3.Controls.Add(Me.Label_introduction_oilPressSensor)
        Me.GroupBox3.Controls.Add(Me.Label_introduction_fuelPumb)
        Me.GroupBox3.Controls.Add(Me.Label_name_fuelLevelSensorRelation)
        Me.GroupBox3.Controls.Add(Me.Label_name_OilPressSensorRelation)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'ComboBox_waterTemp
        '
        Me.ComboBox_waterTemp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_waterTemp, "ComboBox_waterTemp")
        Me.ComboBox_waterTemp.FormattingEnabled = True
        Me.ComboBox_waterTemp.Name = "ComboBox_waterTemp"
        '
        'Label_introduction_waterTemp
        '
        resources.ApplyResources(Me.Label_introduction_waterTemp, "Label_introduction_waterTemp")
        Me.Label_introduction_waterTemp.ForeColor = System.Drawing.Color.Black
        Me.Label_introduction_waterTemp.Name = "Label_introduction_waterTemp"
        '
        'Label_name_waterTemp
        '
        resources.ApplyResources(Me.Label_name_waterTemp, "Label_name_waterTemp")
        Me.Label_name_waterTemp.ForeColor = System.Drawing.Color.Black
        Me.Label_name_waterTemp.Name = "Label_name_waterTemp"
        '
        'ComboBox_OilPressSensorRelation
        '
        Me.ComboBox_OilPressSensorRelation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_OilPressSensorRelation, "ComboBox_OilPressSensorRelation")
        Me.ComboBox_OilPressSensorRelation.FormattingEnabled = True
        Me.ComboBox_OilPressSensorRelation.Name = "ComboBox_OilPressSensorRelation"
        '
        'ComboBox_fuelLevelSensorRelation
        '
        Me.ComboBox_fuelLevelSensorRelation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_fuelLevelSensorRelation, "ComboBox_fuelLevelSensorRelation")
        Me.ComboBox_fuelLevelSensorRelation.FormattingEnabled = True
        Me.ComboBox_fuelLevelSensorRelation.Name = "ComboBox_fuelLevelSensorRelation"
        '
        'Label_introduction_oilPressSensor
        '
        resources.ApplyResources(Me.Label_introduction_oilPressSensor, "Label_introduction_oilPressSensor")
        Me.Label_introduction_oilPressSensor.ForeColor = System.Drawing.Color.Black
        Me.Label_introduction_oilPressSensor.Name = "Label_introduction_oilPressSensor"
        '
        'Label_introduction_fuelPumb
        '
        resources.ApplyResources(Me.Label_introduction_fuelPumb, "Label_introduction_fuelPumb")
        Me.Label_introduction_fuelPumb.ForeColor = System.Drawing.Color.Black
        Me.Label_introduction_fuelPumb.Name = "Label_introduction_fuelPumb"
        '
        'Label_name_fuelLevelSensorRelation
        '
        resources.ApplyResources(Me.Label_name_fuelLevelSensorRelation, "Label_name_fuelLevelSensorRelation")
        Me.Label_name_fuelLevelSensorRelation.ForeColor = System.Drawing.Color.Black
        Me.Label_name_fuelLevelSensorRelation.Name = "Label_name_fuelLevelSensorRelation"
        '
        'Label_name_OilPressSensorRelation
        '
        resources.ApplyResources(Me.Label_name_OilPressSensorRelation, "Label_name_OilPressSensorRelation")
        Me.Label_name_OilPressSensorRelation.ForeColor = System.Drawing.Color.Black
        Me.Label_name_OilPressSensorRelation.Name = "Label_name_OilPressSensorRelation"
        '
        'GroupBox_pump
        '
        Me.GroupBox_pump.Controls.Add(Me.Panel_FuelPumOn_MaxTime)
        Me.GroupBox_pump.Controls.Add(Me.CheckBox_FuelPumpConfig)
        Me.GroupBox_pump.Controls.Add(Me.Panel_FuelPumpOff)
        Me.GroupBox_pump.Controls.Add(Me.Panel_FuelPumpOn)
        resources.ApplyResources(Me.GroupBox_pump, "GroupBox_pump")
        Me.GroupBox_pump.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_pump.Name = "GroupBox_pump"
        Me.GroupBox_pump.TabStop = False
        '
        'Panel_FuelPumOn_MaxTime
        '
        Me.Panel_FuelPumOn_MaxTime.Controls.Add(Me.NumericUpDown_FuelPumOn_MaxTime)
        Me.Panel_FuelPumOn_MaxTime.Controls.Add(Me.TrackBar_FuelPumOn_MaxTime)
        Me.Panel_FuelPumOn_MaxTime.Controls.Add(Me.Label_value_FuelPumOn_MaxTime)
        Me.Panel_FuelPumOn_MaxTime.Controls.Add(Me.Label_unit_FuelPumOn_MaxTime)
        Me.Panel_FuelPumOn_MaxTime.Controls.Add(Me.Label_range_FuelPumOn_MaxTime)
        Me.Panel_FuelPumOn_MaxTime.Controls.Add(Me.Label_name_FuelPumOn_MaxTime)
        resources.ApplyResources(Me.Panel_FuelPumOn_MaxTime, "Panel_FuelPumOn_MaxTime")
        Me.Panel_FuelPumOn_MaxTime.Name = "Panel_FuelPumOn_MaxTime"
        '
        'NumericUpDown_FuelPumOn_MaxTime
        '
        resources.ApplyResources(Me.NumericUpDown_FuelPumOn_MaxTime, "NumericUpDown_FuelPumOn_MaxTime")
        Me.NumericUpDown_FuelPumOn_MaxTime.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_FuelPumOn_MaxTime.Name = "NumericUpDown_FuelPumOn_MaxTime"
        '
        'TrackBar_FuelPumOn_MaxTime
        '
        resources.ApplyResources(Me.TrackBar_FuelPumOn_MaxTime, "TrackBar_FuelPumOn_MaxTime")
        Me.TrackBar_FuelPumOn_MaxTime.LargeChange = 1
        Me.TrackBar_FuelPumOn_MaxTime.Maximum = 3600
        Me.TrackBar_FuelPumOn_MaxTime.Name = "TrackBar_FuelPumOn_MaxTime"
        Me.TrackBar_FuelPumOn_MaxTime.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_FuelPumOn_MaxTime
        '
        resources.ApplyResources(Me.Label_value_FuelPumOn_MaxTime, "Label_value_FuelPumOn_MaxTime")
        Me.Label_value_FuelPumOn_MaxTime.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_FuelPumOn_MaxTime.Name = "Label_value_FuelPumOn_MaxTime"
        '
        'Label_unit_FuelPumOn_MaxTime
        '
        resources.ApplyResources(Me.Label_unit_FuelPumOn_MaxTime, "Label_unit_FuelPumOn_MaxTime")
        Me.Label_unit_FuelPumOn_MaxTime.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_FuelPumOn_MaxTime.Name = "Label_unit_FuelPumOn_MaxTime"
        '
        'Label_range_FuelPumOn_MaxTime
        '
        resources.ApplyResources(Me.Label_range_FuelPumOn_MaxTime, "Label_range_FuelPumOn_MaxTime")
        Me.Label_range_FuelPumOn_MaxTime.Name = "Label_range_FuelPumOn_MaxTime"
        '
        'Label_name_FuelPumOn_MaxTime
        '
        resources.ApplyResources(Me.Label_name_FuelPumOn_MaxTime, "Label_name_FuelPumOn_MaxTime")
        Me.Label_name_FuelPumOn_MaxTime.ForeColor = System.Drawing.Color.Black
        Me.Label_name_FuelPumOn_MaxTime.Name = "Label_name_FuelPumOn_MaxTime"
        '
        'CheckBox_FuelPumpConfig
        '
        resources.ApplyResources(Me.CheckBox_FuelPumpConfig, "CheckBox_FuelPumpConfig")
        Me.CheckBox_FuelPumpConfig.Name = "CheckBox_FuelPumpConfig"
        Me.CheckBox_FuelPumpConfig.UseVisualStyleBackColor = True
        '
        'Panel_FuelPumpOff
        '
        Me.Panel_FuelPumpOff.Controls.Add(Me.NumericUpDown_FuelPumpOff)
        Me.Panel_FuelPumpOff.Controls.Add(Me.TrackBar_FuelPumpOff)
        Me.Panel_FuelPumpOff.Controls.Add(Me.Label_value_FuelPumpOff)
        Me.Panel_FuelPumpOff.Controls.Add(Me.Label_unit_FuelPumpOff)
        Me.Panel_FuelPumpOff.Controls.Add(Me.Label_range_FuelPumpOff)
        Me.Panel_FuelPumpOff.Controls.Add(Me.Label_name_FuelPumpOff)
        resources.ApplyResources(Me.Panel_FuelPumpOff, "Panel_FuelPumpOff")
        Me.Panel_FuelPumpOff.Name = "Panel_FuelPumpOff"
        '
        'NumericUpDown_FuelPumpOff
        '
        resources.ApplyResources(Me.NumericUpDown_FuelPumpOff, "NumericUpDown_FuelPumpOff")
        Me.NumericUpDown_FuelPumpOff.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_FuelPumpOff.Name = "NumericUpDown_FuelPumpOff"
        '
        'TrackBar_FuelPumpOff
        '
        resources.ApplyResources(Me.TrackBar_FuelPumpOff, "TrackBar_FuelPumpOff")
        Me.TrackBar_FuelPumpOff.LargeChange = 1
        Me.TrackBar_FuelPumpOff.Maximum = 1000
        Me.TrackBar_FuelPumpOff.Name = "TrackBar_FuelPumpOff"
        Me.TrackBar_FuelPumpOff.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_FuelPumpOff
        '
        resources.ApplyResources(Me.Label_value_FuelPumpOff, "Label_value_FuelPumpOff")
        Me.Label_value_FuelPumpOff.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_FuelPumpOff.Name = "Label_value_FuelPumpOff"
        '
        'Label_unit_FuelPumpOff
        '
        resources.ApplyResources(Me.Label_unit_FuelPumpOff, "Label_unit_FuelPumpOff")
        Me.Label_unit_FuelPumpOff.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_FuelPumpOff.Name = "Label_unit_FuelPumpOff"
        '
        'Label_range_FuelPumpOff
        '
        resources.ApplyResources(Me.Label_range_FuelPumpOff, "Label_range_FuelPumpOff")
        Me.Label_range_FuelPumpOff.Name = "Label_range_FuelPumpOff"
        '
        'Label_name_FuelPumpOff
        '
        resources.ApplyResources(Me.Label_name_FuelPumpOff, "Label_name_FuelPumpOff")
        Me.Label_name_FuelPumpOff.ForeColor = System.Drawing.Color.Black
        Me.Label_name_FuelPumpOff.Name = "Label_name_FuelPumpOff"
        '
        'Panel_FuelPumpOn
        '
        Me.Panel_FuelPumpOn.Controls.Add(Me.NumericUpDown_FuelPumpOn)
        Me.Panel_FuelPumpOn.Controls.Add(Me.TrackBar_FuelPumpOn)
        Me.Panel_FuelPumpOn.Controls.Add(Me.Label_value_FuelPumpOn)
        Me.Panel_FuelPumpOn.Controls.Add(Me.Label_range_FuelPumpOn)
        Me.Panel_FuelPumpOn.Controls.Add(Me.Label_unit_FuelPumpOn)
        Me.Panel_FuelPumpOn.Controls.Add(Me.Label_name_FuelPumpOn)
        resources.ApplyResources(Me.Panel_FuelPumpOn, "Panel_FuelPumpOn")
        Me.Panel_FuelPumpOn.Name = "Panel_FuelPumpOn"
        '
        'NumericUpDown_FuelPumpOn
        '
        resources.ApplyResources(Me.NumericUpDown_FuelPumpOn, "NumericUpDown_FuelPumpOn")
        Me.NumericUpDown_FuelPumpOn.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_FuelPumpOn.Name = "NumericUpDown_FuelPumpOn"
        '
        'TrackBar_FuelPumpOn
        '
        resources.ApplyResources(Me.TrackBar_FuelPumpOn, "TrackBar_FuelPumpOn")
        Me.TrackBar_FuelPumpOn.LargeChange = 1
        Me.TrackBar_FuelPumpOn.Maximum = 1000
        Me.TrackBar_FuelPumpOn.Name = "TrackBar_FuelPumpOn"
        Me.TrackBar_FuelPumpOn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_FuelPumpOn
        '
        resources.ApplyResources(Me.Label_value_FuelPumpOn, "Label_value_FuelPumpOn")
        Me.Label_value_FuelPumpOn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_FuelPumpOn.Name = "Label_value_FuelPumpOn"
        '
        'Label_range_FuelPumpOn
        '
        resources.ApplyResources(Me.Label_range_FuelPumpOn, "Label_range_FuelPumpOn")
        Me.Label_range_FuelPumpOn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_FuelPumpOn.Name = "Label_range_FuelPumpOn"
        '
        'Label_unit_FuelPumpOn
        '
        resources.ApplyResources(Me.Label_unit_FuelPumpOn, "Label_unit_FuelPumpOn")
        Me.Label_unit_FuelPumpOn.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_FuelPumpOn.Name = "Label_unit_FuelPumpOn"
        '
        'Label_name_FuelPumpOn
        '
        resources.ApplyResources(Me.Label_name_FuelPumpOn, "Label_name_FuelPumpOn")
        Me.Label_name_FuelPumpOn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_FuelPumpOn.Name = "Label_name_FuelPumpOn"
        '
        'GroupBox_start
        '
        Me.GroupBox_start.Controls.Add(Me.Label_range_startNum)
        Me.GroupBox_start.Controls.Add(Me.Label_name_startNum)
        Me.GroupBox_start.Controls.Add(Me.NumericUpDown_startNum)
        Me.GroupBox_start.Controls.Add(Me.GroupBox_successOption)
        resources.ApplyResources(Me.GroupBox_start, "GroupBox_start")
        Me.GroupBox_start.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_start.Name = "GroupBox_start"
        Me.GroupBox_start.TabStop = False
        '
        'Label_range_startNum
        '
        resources.ApplyResources(Me.Label_range_startNum, "Label_range_startNum")
        Me.Label_range_startNum.Name = "Label_range_startNum"
        '
        'Label_name_startNum
        '
        resources.ApplyResources(Me.Label_name_startNum, "Label_name_startNum")
        Me.Label_name_startNum.ForeColor = System.Drawing.Color.Black
        Me.Label_name_startNum.Name = "Label_name_startNum"
        '
        'NumericUpDown_startNum
        '
        resources.ApplyResources(Me.NumericUpDown_startNum, "NumericUpDown_startNum")
        Me.NumericUpDown_startNum.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_startNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_startNum.Name = "NumericUpDown_startNum"
        Me.NumericUpDown_startNum.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'GroupBox_successOption
        '
        Me.GroupBox_successOption.Controls.Add(Me.CheckBox_disCrankSpeed)
        Me.GroupBox_successOption.Controls.Add(Me.CheckBox_disCrankFreq)
        Me.GroupBox_successOption.Controls.Add(Me.CheckBox_disCrankDcVolt)
        Me.GroupBox_successOption.Controls.Add(Me.Panel_disCrankDcVolt)
        Me.GroupBox_successOption.Controls.Add(Me.Panel_disCrankFreq)
        Me.GroupBox_successOption.Controls.Add(Me.CheckBox_disCrankOilPress)
        Me.GroupBox_successOption.Controls.Add(Me.Panel_disCrankSpeed)
        Me.GroupBox_successOption.Controls.Add(Me.Panel_disCrankOilPress)
        resources.ApplyResources(Me.GroupBox_successOption, "GroupBox_successOption")
        Me.GroupBox_successOption.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_successOption.Name = "GroupBox_successOption"
        Me.GroupBox_successOption.TabStop = False
        '
        'CheckBox_disCrankSpeed
        '
        resources.ApplyResources(Me.CheckBox_disCrankSpeed, "CheckBox_disCrankSpeed")
        Me.CheckBox_disCrankSpeed.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_disCrankSpeed.Name = "CheckBox_disCrankSpeed"
        Me.CheckBox_disCrankSpeed.UseVisualStyleBackColor = True
        '
        'CheckBox_disCrankFreq
        '
        resources.ApplyResources(Me.CheckBox_disCrankFreq, "CheckBox_disCrankFreq")
        Me.CheckBox_disCrankFreq.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_disCrankFreq.Name = "CheckBox_disCrankFreq"
        Me.CheckBox_disCrankFreq.UseVisualStyleBackColor = True
        '
        'CheckBox_disCrankDcVolt
        '
        resources.ApplyResources(Me.CheckBox_disCrankDcVolt, "CheckBox_disCrankDcVolt")
        Me.CheckBox_disCrankDcVolt.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_disCrankDcVolt.Name = "CheckBox_disCrankDcVolt"
        Me.CheckBox_disCrankDcVolt.UseVisualStyleBackColor = True
        '
        'Panel_disCrankDcVolt
        '
        Me.Panel_disCrankDcVolt.Controls.Add(Me.NumericUpDown_disCrankDcVolt)
        Me.Panel_disCrankDcVolt.Controls.Add(Me.TrackBar_disCrankDcVolt)
        Me.Panel_disCrankDcVolt.Controls.Add(Me.Label_unit_disCrankDcVolt)
        Me.Panel_disCrankDcVolt.Controls.Add(Me.Label_range_disCrankDcVolt)
        Me.Panel_disCrankDcVolt.Controls.Add(Me.Label_value_disCrankDcVolt)
        resources.ApplyResources(Me.Panel_disCrankDcVolt, "Panel_disCrankDcVolt")
        Me.Panel_disCrankDcVolt.Name = "Panel_disCrankDcVolt"
        '
        'NumericUpDown_disCrankDcVolt
        '
        resources.ApplyResources(Me.NumericUpDown_disCrankDcVolt, "NumericUpDown_disCrankDcVolt")
        Me.NumericUpDown_disCrankDcVolt.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_disCrankDcVolt.Name = "NumericUpDown_disCrankDcVolt"
        '
        'TrackBar_disCrankDcVolt
        '
        resources.ApplyResources(Me.TrackBar_disCrankDcVolt, "TrackBar_disCrankDcVolt")
        Me.TrackBar_disCrankDcVolt.LargeChange = 1
        Me.TrackBar_disCrankDcVolt.Maximum = 200
        Me.TrackBar_disCrankDcVolt.Name = "TrackBar_disCrankDcVolt"
        Me.TrackBar_disCrankDcVolt.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_unit_disCrankDcVolt
        '
        resources.ApplyResources(Me.Label_unit_disCrankDcVolt, "Label_unit_disCrankDcVolt")
        Me.Label_unit_disCrankDcVolt.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_disCrankDcVolt.Name = "Label_unit_disCrankDcVolt"
        '
        'Label_range_disCrankDcVolt
        '
        resources.ApplyResources(Me.Label_range_disCrankDcVolt, "Label_range_disCrankDcVolt")
        Me.Label_range_disCrankDcVolt.Name = "Label_range_disCrankDcVolt"
        '
        'Label_value_disCrankDcVolt
        '
        resources.ApplyResources(Me.Label_value_disCrankDcVolt, "Label_value_disCrankDcVolt")
        Me.Label_value_disCrankDcVolt.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_disCrankDcVolt.Name = "Label_value_disCrankDcVolt"
        '
        'Panel_disCrankFreq
        '
        Me.Panel_disCrankFreq.Controls.Add(Me.Label_range_disCrankFreq)
        Me.Panel_disCrankFreq.Controls.Add(Me.NumericUpDown_disCrankFreq)
        Me.Panel_disCrankFreq.Controls.Add(Me.TrackBar_disCrankFreq)
        Me.Panel_disCrankFreq.Controls.Add(Me.Label_uint_disCrankFreq)
        Me.Panel_disCrankFreq.Controls.Add(Me.Label_value_disCrankFreq)
        resources.ApplyResources(Me.Panel_disCrankFreq, "Panel_disCrankFreq")
        Me.Panel_disCrankFreq.Name = "Panel_disCrankFreq"
        '
        'Label_range_disCrankFreq
        '
        resources.ApplyResources(Me.Label_range_disCrankFreq, "Label_range_disCrankFreq")
        Me.Label_range_disCrankFreq.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_disCrankFreq.Name = "Label_range_disCrankFreq"
        '
        'NumericUpDown_disCrankFreq
        '
        resources.ApplyResources(Me.NumericUpDown_disCrankFreq, "NumericUpDown_disCrankFreq")
        Me.NumericUpDown_disCrankFreq.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_disCrankFreq.Name = "NumericUpDown_disCrankFreq"
        '
        'TrackBar_disCrankFreq
        '
        resources.ApplyResources(Me.TrackBar_disCrankFreq, "TrackBar_disCrankFreq")
        Me.TrackBar_disCrankFreq.LargeChange = 1
        Me.TrackBar_disCrankFreq.Maximum = 200
        Me.TrackBar_disCrankFreq.Name = "TrackBar_disCrankFreq"
        Me.TrackBar_disCrankFreq.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_uint_disCrankFreq
        '
        resources.ApplyResources(Me.Label_uint_disCrankFreq, "Label_uint_disCrankFreq")
        Me.Label_uint_disCrankFreq.ForeColor = System.Drawing.Color.Black
        Me.Label_uint_disCrankFreq.Name = "Label_uint_disCrankFreq"
        '
        'Label_value_disCrankFreq
        '
        resources.ApplyResources(Me.Label_value_disCrankFreq, "Label_value_disCrankFreq")
        Me.Label_value_disCrankFreq.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_disCrankFreq.Name = "Label_value_disCrankFreq"
        '
        'CheckBox_disCrankOilPress
        '
        resources.ApplyResources(Me.CheckBox_disCrankOilPress, "CheckBox_disCrankOilPress")
        Me.CheckBox_disCrankOilPress.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_disCrankOilPress.Name = "CheckBox_disCrankOilPress"
        Me.CheckBox_disCrankOilPress.UseVisualStyleBackColor = True
        '
        'Panel_disCrankSpeed
        '
        Me.Panel_disCrankSpeed.Controls.Add(Me.Label_range_disCrankSpeed)
        Me.Panel_disCrankSpeed.Controls.Add(Me.NumericUpDown_disCrankSpeed)
        Me.Panel_disCrankSpeed.Controls.Add(Me.Label_value_disCrankSpeed)
        Me.Panel_disCrankSpeed.Controls.Add(Me.Label_unit_disCrankSpeed)
        Me.Panel_disCrankSpeed.Controls.Add(Me.TrackBar_disCrankSpeed)
        resources.ApplyResources(Me.Panel_disCrankSpeed, "Panel_disCrankSpeed")
        Me.Panel_disCrankSpeed.Name = "Panel_disCrankSpeed"
        '
        'Label_range_disCrankSpeed
        '
        resources.ApplyResources(Me.Label_range_disCrankSpeed, "Label_range_disCrankSpeed")
        Me.Label_range_disCrankSpeed.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_disCrankSpeed.Name = "Label_range_disCrankSpeed"
        '
        'NumericUpDown_disCrankSpeed
        '
        resources.ApplyResources(Me.NumericUpDown_disCrankSpeed, "NumericUpDown_disCrankSpeed")
        Me.NumericUpDown_disCrankSpeed.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_disCrankSpeed.Name = "NumericUpDown_disCrankSpeed"
        '
        'Label_value_disCrankSpeed
        '
        resources.ApplyResources(Me.Label_value_disCrankSpeed, "Label_value_disCrankSpeed")
        Me.Label_value_disCrankSpeed.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_disCrankSpeed.Name = "Label_value_disCrankSpeed"
        '
        'Label_unit_disCrankSpeed
        '
        resources.ApplyResources(Me.Label_unit_disCrankSpeed, "Label_unit_disCrankSpeed")
        Me.Label_unit_disCrankSpeed.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_disCrankSpeed.Name = "Label_unit_disCrankSpeed"
        '
        'TrackBar_disCrankSpeed
        '
        resources.ApplyResources(Me.TrackBar_disCrankSpeed, "TrackBar_disCrankSpeed")
        Me.TrackBar_disCrankSpeed.LargeChange = 1
        Me.TrackBar_disCrankSpeed.Maximum = 200
        Me.TrackBar_disCrankSpeed.Name = "TrackBar_disCrankSpeed"
        Me.TrackBar_disCrankSpeed.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Panel_disCrankOilPress
        '
        Me.Panel_disCrankOilPress.Controls.Add(Me.NumericUpDown_disCrankOilPress)
        Me.Panel_disCrankOilPress.Controls.Add(Me.TrackBar_disCrankOilPress)
        Me.Panel_disCrankOilPress.Controls.Add(Me.Label_unit_disCrankOilPress)
        Me.Panel_disCrankOilPress.Controls.Add(Me.Label_range_disCrankOilPress)
        Me.Panel_disCrankOilPress.Controls.Add(Me.Label_value_disCrankOilPress)
        resources.ApplyResources(Me.Panel_disCrankOilPress, "Panel_disCrankOilPress")
        Me.Panel_disCrankOilPress.Name = "Panel_disCrankOilPress"
        '
        'NumericUpDown_disCrankOilPress
        '
        resources.ApplyResources(Me.NumericUpDown_disCrankOilPress, "NumericUpDown_disCrankOilPress")
        Me.NumericUpDown_disCrankOilPress.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.NumericUpDown_disCrankOilPress.Name = "NumericUpDown_disCrankOilPress"
        '
        'TrackBar_disCrankOilPress
        '
        resources.ApplyResources(Me.TrackBar_disCrankOilPress, "TrackBar_disCrankOilPress")
        Me.TrackBar_disCrankOilPress.LargeChange = 1
        Me.TrackBar_disCrankOilPress.Maximum = 600
        Me.TrackBar_disCrankOilPress.Minimum = 200
        Me.TrackBar_disCrankOilPress.Name = "TrackBar_disCrankOilPress"
        Me.TrackBar_disCrankOilPress.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_disCrankOilPress.Value = 200
        Me.NumericUpDown_disCrankOilPress.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_disCrankOilPress.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label_unit_disCrankOilPress
        '
        resources.ApplyResources(Me.Label_unit_disCrankOilPress, "Label_unit_disCrankOilPress")
        Me.Label_unit_disCrankOilPress.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_disCrankOilPress.Name = "Label_unit_disCrankOilPress"
        '
        'Label_range_disCrankOilPress
        '
        resources.ApplyResources(Me.Label_range_disCrankOilPress, "Label_range_disCrankOilPress")
        Me.Label_range_disCrankOilPress.Name = "Label_range_disCrankOilPress"
        '
        'Label_value_disCrankOilPress
        '
        resources.ApplyResources(Me.Label_value_disCrankOilPress, "Label_value_disCrankOilPress")
        Me.Label_value_disCrankOilPress.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_disCrankOilPress.Name = "Label_value_disCrankOilPress"
        '
        'GroupBox_engineOption
        '
        Me.GroupBox_engineOption.Controls.Add(Me.Panel1)
        Me.GroupBox_engineOption.Controls.Add(Me.Panel_ecu)
        Me.GroupBox_engineOption.Controls.Add(Me.CheckBox_fastLoad)
        Me.GroupBox_engineOption.Controls.Add(Me.Panel_Teeth)
        Me.GroupBox_engineOption.Controls.Add(Me.Panel_ratedSpeed)
        resources.ApplyResources(Me.GroupBox_engineOption, "GroupBox_engineOption")
        Me.GroupBox_engineOption.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_engineOption.Name = "GroupBox_engineOption"
        Me.GroupBox_engineOption.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.NumericUpDown_loadSpeed)
        Me.Panel1.Controls.Add(Me.Label_range_loadSpeed)
        Me.Panel1.Controls.Add(Me.Label_value_loadSpeed)
        Me.Panel1.Controls.Add(Me.Label_name_loadSpeed)
        Me.Panel1.Controls.Add(Me.TrackBar_loadSpeed)
        Me.Panel1.Controls.Add(Me.Label_unit_loadSpeed)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'NumericUpDown_loadSpeed
        '
        resources.ApplyResources(Me.NumericUpDown_loadSpeed, "NumericUpDown_loadSpeed")
        Me.NumericUpDown_loadSpeed.Name = "NumericUpDown_loadSpeed"
        '
        'Label_range_loadSpeed
        '
        resources.ApplyResources(Me.Label_range_loadSpeed, "Label_range_loadSpeed")
        Me.Label_range_loadSpeed.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_loadSpeed.Name = "Label_range_loadSpeed"
        '
        'Label_value_loadSpeed
        '
        resources.ApplyResources(Me.Label_value_loadSpeed, "Label_value_loadSpeed")
        Me.Label_value_loadSpeed.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_loadSpeed.Name = "Label_value_loadSpeed"
        '
        'Label_name_loadSpeed
        '
        resources.ApplyResources(Me.Label_name_loadSpeed, "Label_name_loadSpeed")
        Me.Label_name_loadSpeed.ForeColor = System.Drawing.Color.Black
        Me.Label_name_loadSpeed.Name = "Label_name_loadSpeed"
        '
        'TrackBar_loadSpeed
        '
        resources.ApplyResources(Me.TrackBar_loadSpeed, "TrackBar_loadSpeed")
        Me.TrackBar_loadSpeed.LargeChange = 1
        Me.TrackBar_loadSpeed.Maximum = 100
        Me.TrackBar_loadSpeed.Name = "TrackBar_loadSpeed"
        Me.TrackBar_loadSpeed.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_unit_loadSpeed
        '
        resources.ApplyResources(Me.Label_unit_loadSpeed, "Label_unit_loadSpeed")
        Me.Label_unit_loadSpeed.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_loadSpeed.Name = "Label_unit_loadSpeed"
        '
        'Panel_ecu
        '
        Me.Panel_ecu.Controls.Add(Me.Label_name_spn)
        Me.Panel_ecu.Controls.Add(Me.ComboBox_spn)
        Me.Panel_ecu.Controls.Add(Me.Label_name_engineType)
        Me.Panel_ecu.Controls.Add(Me.ComboBox_engineType)
        resources.ApplyResources(Me.Panel_ecu, "Panel_ecu")
        Me.Panel_ecu.Name = "Panel_ecu"
        '
        'Label_name_spn
        '
        resources.ApplyResources(Me.Label_name_spn, "Label_name_spn")
        Me.Label_name_spn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_spn.Name = "Label_name_spn"
        '
        'ComboBox_spn
        '
        Me.ComboBox_spn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_spn, "ComboBox_spn")
        Me.ComboBox_spn.FormattingEnabled = True
        Me.ComboBox_spn.Name = "ComboBox_spn"
        '
        'Label_name_engineType
        '
        resources.ApplyResources(Me.Label_name_engineType, "Label_name_engineType")
        Me.Label_name_engineType.ForeColor = System.Drawing.Color.Black
        Me.Label_name_engineType.Name = "Label_name_engineType"
        '
        'ComboBox_engineType
        '
        Me.ComboBox_engineType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_engineType, "ComboBox_engineType")
        Me.ComboBox_engineType.FormattingEnabled = True
        Me.ComboBox_engineType.Name = "ComboBox_engineType"
        '
        'CheckBox_fastLoad
        '
        Me.CheckBox_fastLoad.Checked = True
        Me.CheckBox_fastLoad.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox_fastLoad, "CheckBox_fastLoad")
        Me.CheckBox_fastLoad.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_fastLoad.Name = "CheckBox_fastLoad"
        Me.CheckBox_fastLoad.UseVisualStyleBackColor = True
        '
        'Panel_Teeth
        '
        Me.Panel_Teeth.Controls.Add(Me.Label_name_teeth)
        Me.Panel_Teeth.Controls.Add(Me.Label_range_teeth)
        Me.Panel_Teeth.Controls.Add(Me.NumericUpDown_teeth)
        resources.ApplyResources(Me.Panel_Teeth, "Panel_Teeth")
        Me.Panel_Teeth.Name = "Panel_Teeth"
        '
        'Label_name_teeth
        '
        resources.ApplyResources(Me.Label_name_teeth, "Label_name_teeth")
        Me.Label_name_teeth.ForeColor = System.Drawing.Color.Black
        Me.Label_name_teeth.Name = "Label_name_teeth"
        '
        'Label_range_teeth
        '
        resources.ApplyResources(Me.Label_range_teeth, "Label_range_teeth")
        Me.Label_range_teeth.Name = "Label_range_teeth"
        '
        'NumericUpDown_teeth
        '
        Me.NumericUpDown_teeth.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_teeth, "NumericUpDown_teeth")
        Me.NumericUpDown_teeth.Maximum = New Decimal(New Integer() {3000, 0, 0, 65536})
        Me.NumericUpDown_teeth.Minimum = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.NumericUpDown_teeth.Name = "NumericUpDown_teeth"
        Me.NumericUpDown_teeth.Value = New Decimal(New Integer() {1180, 0, 0, 65536})
        '
        'Panel_ratedSpeed
        '
        Me.Panel_ratedSpeed.Controls.Add(Me.NumericUpDown_ratedSpeed)
        Me.Panel_ratedSpeed.Controls.Add(Me.Label_range_ratedSpeed)
        Me.Panel_ratedSpeed.Controls.Add(Me.Label_value_ratedSpeed)
        Me.Panel_ratedSpeed.Controls.Add(Me.Label_name_ratedSpeed)
        Me.Panel_ratedSpeed.Controls.Add(Me.TrackBar_ratedSpeed)
        Me.Panel_ratedSpeed.Controls.Add(Me.Label_unit_ratedSpeed)
        resources.ApplyResources(Me.Panel_ratedSpeed, "Panel_ratedSpeed")
        Me.Panel_ratedSpeed.Name = "Panel_ratedSpeed"
        '
        'NumericUpDown_ratedSpeed
        '
        resources.ApplyResources(Me.NumericUpDown_ratedSpeed, "NumericUpDown_ratedSpeed")
        Me.NumericUpDown_ratedSpeed.Maximum = New Decimal(New Integer() {5999, 0, 0, 0})
        Me.NumericUpDown_ratedSpeed.Name = "NumericUpDown_ratedSpeed"
        '
        'Label_range_ratedSpeed
        '
        resources.ApplyResources(Me.Label_range_ratedSpeed, "Label_range_ratedSpeed")
        Me.Label_range_ratedSpeed.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_ratedSpeed.Name = "Label_range_ratedSpeed"
        '
        'Label_value_ratedSpeed
        '
        resources.ApplyResources(Me.Label_value_ratedSpeed, "Label_value_ratedSpeed")
        Me.Label_value_ratedSpeed.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_ratedSpeed.Name = "Label_value_ratedSpeed"
        '
        'Label_name_ratedSpeed
        '
        resources.ApplyResources(Me.Label_name_ratedSpeed, "Label_name_ratedSpeed")
        Me.Label_name_ratedSpeed.ForeColor = System.Drawing.Color.Black
        Me.Label_name_ratedSpeed.Name = "Label_name_ratedSpeed"
        '
        'TrackBar_ratedSpeed
        '
        resources.ApplyResources(Me.TrackBar_ratedSpeed, "TrackBar_ratedSpeed")
        Me.TrackBar_ratedSpeed.LargeChange = 1
        Me.TrackBar_ratedSpeed.Maximum = 5999
        Me.TrackBar_ratedSpeed.Name = "TrackBar_ratedSpeed"
        Me.TrackBar_ratedSpeed.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_unit_ratedSpeed
        '
        resources.ApplyResources(Me.Label_unit_ratedSpeed, "Label_unit_ratedSpeed")
        Me.Label_unit_ratedSpeed.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_ratedSpeed.Name = "Label_unit_ratedSpeed"
        '
        'Frm_Engine
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel2)
        Me.Name = "Frm_Engine"
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox_fuelTankCapacitySet.ResumeLayout(False)
        Me.GroupBox_fuelTankCapacitySet.PerformLayout()
        Me.Panel_fuelTankCapacity.ResumeLayout(False)
        Me.Panel_fuelTankCapacity.PerformLayout()
        CType(Me.NumericUpDown_fuelTankCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_fuelTankCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox_pump.ResumeLayout(False)
        Me.GroupBox_pump.PerformLayout()
        Me.Panel_FuelPumOn_MaxTime.ResumeLayout(False)
        Me.Panel_FuelPumOn_MaxTime.PerformLayout()
        CType(Me.NumericUpDown_FuelPumOn_MaxTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_FuelPumOn_MaxTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_FuelPumpOff.ResumeLayout(False)
        Me.Panel_FuelPumpOff.PerformLayout()
        CType(Me.NumericUpDown_FuelPumpOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_FuelPumpOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_FuelPumpOn.ResumeLayout(False)
        Me.Panel_FuelPumpOn.PerformLayout()
        CType(Me.NumericUpDown_FuelPumpOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_FuelPumpOn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_start.ResumeLayout(False)
        CType(Me.NumericUpDown_startNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_successOption.ResumeLayout(False)
        Me.Panel_disCrankDcVolt.ResumeLayout(False)
        Me.Panel_disCrankDcVolt.PerformLayout()
        CType(Me.NumericUpDown_disCrankDcVolt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_disCrankDcVolt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_disCrankFreq.ResumeLayout(False)
        Me.Panel_disCrankFreq.PerformLayout()
        CType(Me.NumericUpDown_disCrankFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_disCrankFreq, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_disCrankSpeed.ResumeLayout(False)
        Me.Panel_disCrankSpeed.PerformLayout()
        CType(Me.NumericUpDown_disCrankSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_disCrankSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_disCrankOilPress.ResumeLayout(False)
        Me.Panel_disCrankOilPress.PerformLayout()
        CType(Me.NumericUpDown_disCrankOilPress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_disCrankOilPress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_engineOption.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown_loadSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_loadSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ecu.ResumeLayout(False)
        Me.Panel_Teeth.ResumeLayout(False)
        CType(Me.NumericUpDown_teeth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ratedSpeed.ResumeLayout(False)
        Me.Panel_ratedSpeed.PerformLayout()
        CType(Me.NumericUpDown_ratedSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ratedSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox_engineOption As System.Windows.Forms.GroupBox
    Friend WithEvents Label_name_ratedSpeed As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_teeth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_range_teeth As System.Windows.Forms.Label
    Friend WithEvents Label_value_ratedSpeed As System.Windows.Forms.Label
    Friend WithEvents GroupBox_start As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_successOption As System.Windows.Forms.GroupBox
    Friend WithEvents Label_value_disCrankOilPress As System.Windows.Forms.Label
    Friend WithEvents Label_value_disCrankSpeed As System.Windows.Forms.Label
    Friend WithEvents TrackBar_disCrankOilPress As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_disCrankSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBox_disCrankOilPress As System.Windows.Forms.CheckBox
    Friend WithEvents Label_range_startNum As System.Windows.Forms.Label
    Friend WithEvents Label_name_startNum As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_startNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_range_ratedSpeed As System.Windows.Forms.Label
    Friend WithEvents Label_range_disCrankOilPress As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_disCrankOilPress As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_disCrankSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_ratedSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_ratedSpeed As System.Windows.Forms.Label
    Friend WithEvents Label_unit_disCrankOilPress As System.Windows.Forms.Label
    Friend WithEvents Label_unit_disCrankSpeed As System.Windows.Forms.Label
    Friend WithEvents Panel_disCrankSpeed As System.Windows.Forms.Panel
    Friend WithEvents Panel_ratedSpeed As System.Windows.Forms.Panel
    Friend WithEvents Panel_Teeth As System.Windows.Forms.Panel
    Friend WithEvents Panel_disCrankOilPress As System.Windows.Forms.Panel
    Friend WithEvents Panel_disCrankFreq As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_disCrankFreq As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_disCrankFreq As System.Windows.Forms.TrackBar
    Friend WithEvents Label_uint_disCrankFreq As System.Windows.Forms.Label
    Friend WithEvents Label_value_disCrankFreq As System.Windows.Forms.Label
    Friend WithEvents CheckBox_disCrankDcVolt As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_disCrankDcVolt As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_disCrankDcVolt As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_disCrankDcVolt As System.Windows.Forms.TrackBar
    Friend WithEvents Label_unit_disCrankDcVolt As System.Windows.Forms.Label
    Friend WithEvents Label_range_disCrankDcVolt As System.Windows.Forms.Label
    Friend WithEvents Label_value_disCrankDcVolt As System.Windows.Forms.Label
    Friend WithEvents CheckBox_fastLoad As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_ecu As System.Windows.Forms.Panel
    Friend WithEvents Label_name_spn As System.Windows.Forms.Label
    Friend WithEvents ComboBox_spn As System.Windows.Forms.ComboBox
    Friend WithEvents Label_name_engineType As System.Windows.Forms.Label
    Friend WithEvents ComboBox_engineType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_pump As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_FuelPumpConfig As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_FuelPumpOff As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_FuelPumpOff As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_FuelPumpOff As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_FuelPumpOff As System.Windows.Forms.Label
    Friend WithEvents Label_unit_FuelPumpOff As System.Windows.Forms.Label
    Friend WithEvents Label_range_FuelPumpOff As System.Windows.Forms.Label
    Friend WithEvents Label_name_FuelPumpOff As System.Windows.Forms.Label
    Friend WithEvents Panel_FuelPumpOn As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_FuelPumpOn As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_FuelPumpOn As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_FuelPumpOn As System.Windows.Forms.Label
    Friend WithEvents Label_range_FuelPumpOn As System.Windows.Forms.Label
    Friend WithEvents Label_unit_FuelPumpOn As System.Windows.Forms.Label
    Friend WithEvents Label_name_FuelPumpOn As System.Windows.Forms.Label
    Friend WithEvents CheckBox_disCrankSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_disCrankFreq As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar_ratedSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents Label_range_disCrankFreq As System.Windows.Forms.Label
    Friend WithEvents Label_range_disCrankSpeed As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_OilPressSensorRelation As System.Windows.Forms.ComboBox
    Friend WithEvents Label_introduction_oilPressSensor As System.Windows.Forms.Label
    Friend WithEvents Label_name_OilPressSensorRelation As System.Windows.Forms.Label
    Friend WithEvents ComboBox_fuelLevelSensorRelation As System.Windows.Forms.ComboBox
    Friend WithEvents Label_introduction_fuelPumb As System.Windows.Forms.Label
    Friend WithEvents Label_name_fuelLevelSensorRelation As System.Windows.Forms.Label
    Friend WithEvents GroupBox_fuelTankCapacitySet As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_fuelTankCapacity As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_fuelTankCapacity As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_fuelTankCapacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_fuelTankCapacity As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_fuelTankCapacity As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label_unit_fuelTankCapacity As System.Windows.Forms.Label
    Friend WithEvents Label_name_fuelTankCapacity As System.Windows.Forms.Label
    Friend WithEvents Label_name_teeth As System.Windows.Forms.Label
    Friend WithEvents ComboBox_waterTemp As System.Windows.Forms.ComboBox
    Friend WithEvents Label_introduction_waterTemp As System.Windows.Forms.Label
    Friend WithEvents Label_name_waterTemp As System.Windows.Forms.Label
    Friend WithEvents Panel_FuelPumOn_MaxTime As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_FuelPumOn_MaxTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_FuelPumOn_MaxTime As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_FuelPumOn_MaxTime As System.Windows.Forms.Label
    Friend WithEvents Label_unit_FuelPumOn_MaxTime As System.Windows.Forms.Label
    Friend WithEvents Label_range_FuelPumOn_MaxTime As System.Windows.Forms.Label
    Friend WithEvents Label_name_FuelPumOn_MaxTime As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_loadSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_range_loadSpeed As System.Windows.Forms.Label
    Friend WithEvents Label_value_loadSpeed As System.Windows.Forms.Label
    Friend WithEvents Label_name_loadSpeed As System.Windows.Forms.Label
    Friend WithEvents TrackBar_loadSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents Label_unit_loadSpeed As System.Windows.Forms.Label
End Class
