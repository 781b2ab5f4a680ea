Partial Class Frm_GenStatus_ALC404
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label_name_Output6 = New System.Windows.Forms.Label
        Me.Label_name_Output_Crank = New System.Windows.Forms.Label
        Me.Label_name_Output5 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Button_remoteNoOutput7 = New System.Windows.Forms.Button
        Me.Button_remoteOutput7 = New System.Windows.Forms.Button
        Me.Button_remoteNoOutput6 = New System.Windows.Forms.Button
        Me.Button_remoteOutput6 = New System.Windows.Forms.Button
        Me.Button_remoteNoOutput5 = New System.Windows.Forms.Button
        Me.Button_remoteOutput5 = New System.Windows.Forms.Button
        Me.Button_remoteNoOutput4 = New System.Windows.Forms.Button
        Me.Button_remoteOutput4 = New System.Windows.Forms.Button
        Me.Button_remoteNoOutput3 = New System.Windows.Forms.Button
        Me.Button_remoteOutput3 = New System.Windows.Forms.Button
        Me.Button_remoteNoOutput2 = New System.Windows.Forms.Button
        Me.Button_remoteOutput2 = New System.Windows.Forms.Button
        Me.Button_remoteNoOutput1 = New System.Windows.Forms.Button
        Me.Button_remoteOutput1 = New System.Windows.Forms.Button
        Me.PictureBox_Output7 = New System.Windows.Forms.PictureBox
        Me.Label_name_Output7 = New System.Windows.Forms.Label
        Me.PictureBox_Output6 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Output_Crank = New System.Windows.Forms.PictureBox
        Me.PictureBox_Output5 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Output4 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Output3 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Output2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Output1 = New System.Windows.Forms.PictureBox
        Me.Label_name_Output4 = New System.Windows.Forms.Label
        Me.Label_name_Output3 = New System.Windows.Forms.Label
        Me.Label_name_Output1 = New System.Windows.Forms.Label
        Me.Label_name_Output2 = New System.Windows.Forms.Label
        Me.TmrDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.Label_value_engineStatus = New System.Windows.Forms.Label
        Me.Label_name_charger = New System.Windows.Forms.Label
        Me.Label_name_battery = New System.Windows.Forms.Label
        Me.Label_name_speed = New System.Windows.Forms.Label
        Me.Label_value_charger = New System.Windows.Forms.Label
        Me.GroupBox_accumulativeTotal = New System.Windows.Forms.GroupBox
        Me.Label_name_TotalGenKwh = New System.Windows.Forms.Label
        Me.Label_value_TotalGenKwh = New System.Windows.Forms.Label
        Me.Label_name_totalLowBatVoltStartTime = New System.Windows.Forms.Label
        Me.Label_value_totalLowBatVoltStartTime = New System.Windows.Forms.Label
        Me.Label_name_totalStartTimes = New System.Windows.Forms.Label
        Me.Label_name_TotalRunTime = New System.Windows.Forms.Label
        Me.Label_value_totalStartTimes = New System.Windows.Forms.Label
        Me.Label_value_TotalRunTime = New System.Windows.Forms.Label
        Me.GroupBox_availableMachineTime = New System.Windows.Forms.GroupBox
        Me.Label_name_tempGenKwh = New System.Windows.Forms.Label
        Me.Label_value_tempGenKwh = New System.Windows.Forms.Label
        Me.Label_name_tempRunTime = New System.Windows.Forms.Label
        Me.Label_value_tempRunTime = New System.Windows.Forms.Label
        Me.Label_value_sensor3 = New System.Windows.Forms.Label
        Me.Label_name_sensor1 = New System.Windows.Forms.Label
        Me.Label_name_sensor3 = New System.Windows.Forms.Label
        Me.Label_name_sensor2 = New System.Windows.Forms.Label
        Me.Label_value_sensor2 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label_value_sensor1 = New System.Windows.Forms.Label
        Me.Label_value_battery = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox_systemStatus = New System.Windows.Forms.GroupBox
        Me.PictureBox_runLed = New System.Windows.Forms.PictureBox
        Me.Label_name_commonShutdown = New System.Windows.Forms.Label
        Me.PictureBox_commonShutdown = New System.Windows.Forms.PictureBox
        Me.PictureBox_autoMode = New System.Windows.Forms.PictureBox
        Me.PictureBox_commonWarn = New System.Windows.Forms.PictureBox
        Me.PictureBox_commonAlarm = New System.Windows.Forms.PictureBox
        Me.PictureBox_stopMode = New System.Windows.Forms.PictureBox
        Me.PictureBox_manulMode = New System.Windows.Forms.PictureBox
        Me.Label_name_runLed = New System.Windows.Forms.Label
        Me.Label_name_commonWarn = New System.Windows.Forms.Label
        Me.Label_name_commonAlarm = New System.Windows.Forms.Label
        Me.Label_name_stopMode = New System.Windows.Forms.Label
        Me.Label_name_autoMode = New System.Windows.Forms.Label
        Me.Label_name_manulMode = New System.Windows.Forms.Label
        Me.GroupBox_InputPortStatus = New System.Windows.Forms.GroupBox
        Me.PictureBox_InputPort5 = New System.Windows.Forms.PictureBox
        Me.PictureBox_InputPort4 = New System.Windows.Forms.PictureBox
        Me.PictureBox_InputPort3 = New System.Windows.Forms.PictureBox
        Me.PictureBox_InputPort2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_InputPort1 = New System.Windows.Forms.PictureBox
        Me.Picture_BoxEmergencyStop = New System.Windows.Forms.PictureBox
        Me.Label_name_InputPort5 = New System.Windows.Forms.Label
        Me.Label_name_InputPort4 = New System.Windows.Forms.Label
        Me.Label_name_InputPort3 = New System.Windows.Forms.Label
        Me.Label_name_InputPort1 = New System.Windows.Forms.Label
        Me.Label_name_InputPort2 = New System.Windows.Forms.Label
        Me.Label_name_EmergencyStop = New System.Windows.Forms.Label
        Me.GroupBox_ECU = New System.Windows.Forms.GroupBox
        Me.Label_value_oilPressure = New System.Windows.Forms.Label
        Me.Label_value_collantTemperature = New System.Windows.Forms.Label
        Me.Label_name_collantTemperature = New System.Windows.Forms.Label
        Me.Label_name_oilPressure = New System.Windows.Forms.Label
        Me.Label_value_TurboPress = New System.Windows.Forms.Label
        Me.Label_value_ExhaustTemp = New System.Windows.Forms.Label
        Me.Label_value_InletTemp = New System.Windows.Forms.Label
        Me.Label_value_fuelTemp = New System.Windows.Forms.Label
        Me.Label_value_oilTemp = New System.Windows.Forms.Label
        Me.Label_value_CoolantLevel = New System.Windows.Forms.Label
        Me.Label_value_totalFuelConsume = New System.Windows.Forms.Label
        Me.Label_value_fuelPress = New System.Windows.Forms.Label
        Me.Label_value_CoolantPress = New System.Windows.Forms.Label
        Me.Label_value_FuelConsume = New System.Windows.Forms.Label
        Me.Label_name_CoolantPress = New System.Windows.Forms.Label
        Me.Label_name_fuelPress = New System.Windows.Forms.Label
        Me.Label_name_oilTemp = New System.Windows.Forms.Label
        Me.Label_name_CoolantLevel = New System.Windows.Forms.Label
        Me.Label_name_totalFuelConsume = New System.Windows.Forms.Label
        Me.Label_name_fuelTemp = New System.Windows.Forms.Label
        Me.Label_name_FuelConsume = New System.Windows.Forms.Label
        Me.Label_name_InletTemp = New System.Windows.Forms.Label
        Me.Label_name_TurboPress = New System.Windows.Forms.Label
        Me.Label_name_ExhaustTemp = New System.Windows.Forms.Label
        Me.Panel_Key = New System.Windows.Forms.Panel
        Me.PictureBox_key_reset = New System.Windows.Forms.PictureBox
        Me.PictureBox_led_autoSunsetStart = New System.Windows.Forms.PictureBox
        Me.PictureBox_led_autoScheduledStart = New System.Windows.Forms.PictureBox
        Me.PictureBox_key_Sunset = New System.Windows.Forms.PictureBox
        Me.PictureBox_key_ScheduledStart = New System.Windows.Forms.PictureBox
        Me.PictureBox_key_remoteStart = New System.Windows.Forms.PictureBox
        Me.PictureBox_key_lightOff = New System.Windows.Forms.PictureBox
        Me.PictureBox_key_lightOn = New System.Windows.Forms.PictureBox
        Me.PictureBox_key_stop = New System.Windows.Forms.PictureBox
        Me.PictureBox_key_manu = New System.Windows.Forms.PictureBox
        Me.PictureBox_key_start = New System.Windows.Forms.PictureBox
        Me.PictureBox_led_stop = New System.Windows.Forms.PictureBox
        Me.PictureBox_led_manu = New System.Windows.Forms.PictureBox
        Me.PictureBox_led_autoRemoteStart = New System.Windows.Forms.PictureBox
        Me.GroupBox_status = New System.Windows.Forms.GroupBox
        Me.Label_value_mainsStatus = New System.Windows.Forms.Label
        Me.Label_name_mainsStatus = New System.Windows.Forms.Label
        Me.Label_value_lowBatVoltStart = New System.Windows.Forms.Label
        Me.Label_name_lowBatVoltStart = New System.Windows.Forms.Label
        Me.Label_value_remoteStartStatus = New System.Windows.Forms.Label
        Me.Label_name_remoteStartStatus = New System.Windows.Forms.Label
        Me.Label_name_engineStatus = New System.Windows.Forms.Label
        Me.GroupBox_alarm = New System.Windows.Forms.GroupBox
        Me.ListBox_shutdownAlarm = New System.Windows.Forms.ListBox
        Me.Label_warnAlarm = New System.Windows.Forms.Label
        Me.ListBox_warnAlarm = New System.Windows.Forms.ListBox
        Me.Label_shutdownAlarm = New System.Windows.Forms.Label
        Me.GroupBox_sensorInfo = New System.Windows.Forms.GroupBox
        Me.GroupBox_engineInfo = New System.Windows.Forms.GroupBox
        Me.Label_value_speed = New System.Windows.Forms.Label
        Me.GroupBox16.SuspendLayout()
        CType(Me.PictureBox_Output7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Output6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Output_Crank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Output5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Output4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Output3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Output2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Output1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_accumulativeTotal.SuspendLayout()
        Me.GroupBox_availableMachineTime.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox_systemStatus.SuspendLayout()
        CType(Me.PictureBox_runLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_commonShutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_autoMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_commonWarn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_commonAlarm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_stopMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_manulMode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_InputPortStatus.SuspendLayout()
        CType(Me.PictureBox_InputPort5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_InputPort4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_InputPort3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_InputPort2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_InputPort1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_BoxEmergencyStop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_ECU.SuspendLayout()
        Me.Panel_Key.SuspendLayout()
        CType(Me.PictureBox_key_reset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_led_autoSunsetStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_led_autoScheduledStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_key_Sunset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_key_ScheduledStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_key_remoteStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_key_lightOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_key_lightOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_key_stop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_key_manu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_key_start, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_led_stop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_led_manu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_led_autoRemoteStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_status.SuspendLayout()
        Me.GroupBox_alarm.SuspendLayout()
        Me.GroupBox_sensorInfo.SuspendLayout()
        Me.GroupBox_engineInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_name_Output6
        '
        Me.Label_name_Output6.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_Output6.ForeColor = System.Drawing.Color.Black
        Me.Label_name_Output6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_Output6.Location = New System.Drawing.Point(9, 133)
        Me.Label_name_Output6.Name = "Label_name_Output6"
        Me.Label_name_Output6.Size = New System.Drawing.Size(242, 18)
        Me.Label_name_Output6.TabIndex = 63
        Me.Label_name_Output6.Text = "输出口 6"
        '
        'Label_name_Output_Crank
        '
        Me.Label_name_Output_Crank.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_Output_Crank.ForeColor = System.Drawing.Color.Black
        Me.Label_name_Output_Crank.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_Output_Crank.Location = New System.Drawing.Point(9, 179)
        Me.Label_name_Output_Crank.Name = "Label_name_Output_Crank"
        Me.Label_name_Output_Crank.Size = New System.Drawing.Size(220, 18)
        Me.Label_name_Output_Crank.TabIndex = 64
        Me.Label_name_Output_Crank.Text = "起动继电器输出"
        '
        'Label_name_Output5
        '
        Me.Label_name_Output5.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_Output5.ForeColor = System.Drawing.Color.Black
        Me.Label_name_Output5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_Output5.Location = New System.Drawing.Point(9, 111)
        Me.Label_name_Output5.Name = "Label_name_Output5"
        Me.Label_name_Output5.Size = New System.Drawing.Size(242, 18)
        Me.Label_name_Output5.TabIndex = 21
        Me.Label_name_Output5.Text = "输出口 5"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Button_remoteNoOutput7)
        Me.GroupBox16.Controls.Add(Me.Button_remoteOutput7)
        Me.GroupBox16.Controls.Add(Me.Button_remoteNoOutput6)
        Me.GroupBox16.Controls.Add(Me.Button_remoteOutput6)
        Me.GroupBox16.Controls.Add(Me.Button_remoteNoOutput5)
        Me.GroupBox16.Controls.Add(Me.Button_remoteOutput5)
        Me.GroupBox16.Controls.Add(Me.Button_remoteNoOutput4)
        Me.GroupBox16.Controls.Add(Me.Button_remoteOutput4)
        Me.GroupBox16.Controls.Add(Me.Button_remoteNoOutput3)
        Me.GroupBox16.Controls.Add(Me.Button_remoteOutput3)
        Me.GroupBox16.Controls.Add(Me.Button_remoteNoOutput2)
        Me.GroupBox16.Controls.Add(Me.Button_remoteOutput2)
        Me.GroupBox16.Controls.Add(Me.Button_remoteNoOutput1)
        Me.GroupBox16.Controls.Add(Me.Button_remoteOutput1)
        Me.GroupBox16.Controls.Add(Me.PictureBox_Output7)
        Me.GroupBox16.Controls.Add(Me.Label_name_Output7)
        Me.GroupBox16.Controls.Add(Me.PictureBox_Output6)
        Me.GroupBox16.Controls.Add(Me.PictureBox_Output_Crank)
        Me.GroupBox16.Controls.Add(Me.Label_name_Output6)
        Me.GroupBox16.Controls.Add(Me.Label_name_Output_Crank)
        Me.GroupBox16.Controls.Add(Me.PictureBox_Output5)
        Me.GroupBox16.Controls.Add(Me.PictureBox_Output4)
        Me.GroupBox16.Controls.Add(Me.PictureBox_Output3)
        Me.GroupBox16.Controls.Add(Me.PictureBox_Output2)
        Me.GroupBox16.Controls.Add(Me.PictureBox_Output1)
        Me.GroupBox16.Controls.Add(Me.Label_name_Output5)
        Me.GroupBox16.Controls.Add(Me.Label_name_Output4)
        Me.GroupBox16.Controls.Add(Me.Label_name_Output3)
        Me.GroupBox16.Controls.Add(Me.Label_name_Output1)
        Me.GroupBox16.Controls.Add(Me.Label_name_Output2)
        Me.GroupBox16.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox16.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox16.Location = New System.Drawing.Point(464, 187)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(262, 206)
        Me.GroupBox16.TabIndex = 72
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "输出口"
        '
        'Button_remoteNoOutput7
        '
        Me.Button_remoteNoOutput7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteNoOutput7.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteNoOutput7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteNoOutput7.Location = New System.Drawing.Point(195, 152)
        Me.Button_remoteNoOutput7.Name = "Button_remoteNoOutput7"
        Me.Button_remoteNoOutput7.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteNoOutput7.TabIndex = 83
        Me.Button_remoteNoOutput7.Text = "不输出"
        Me.Button_remoteNoOutput7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteNoOutput7.UseVisualStyleBackColor = True
        '
        'Button_remoteOutput7
        '
        Me.Button_remoteOutput7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteOutput7.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteOutput7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteOutput7.Location = New System.Drawing.Point(158, 152)
        Me.Button_remoteOutput7.Name = "Button_remoteOutput7"
        Me.Button_remoteOutput7.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteOutput7.TabIndex = 84
        Me.Button_remoteOutput7.Text = "输出"
        Me.Button_remoteOutput7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteOutput7.UseVisualStyleBackColor = True
        '
        'Button_remoteNoOutput6
        '
        Me.Button_remoteNoOutput6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteNoOutput6.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteNoOutput6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteNoOutput6.Location = New System.Drawing.Point(195, 130)
        Me.Button_remoteNoOutput6.Name = "Button_remoteNoOutput6"
        Me.Button_remoteNoOutput6.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteNoOutput6.TabIndex = 81
        Me.Button_remoteNoOutput6.Text = "不输出"
        Me.Button_remoteNoOutput6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteNoOutput6.UseVisualStyleBackColor = True
        '
        'Button_remoteOutput6
        '
        Me.Button_remoteOutput6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteOutput6.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteOutput6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteOutput6.Location = New System.Drawing.Point(158, 130)
        Me.Button_remoteOutput6.Name = "Button_remoteOutput6"
        Me.Button_remoteOutput6.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteOutput6.TabIndex = 82
        Me.Button_remoteOutput6.Text = "输出"
        Me.Button_remoteOutput6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteOutput6.UseVisualStyleBackColor = True
        '
        'Button_remoteNoOutput5
        '
        Me.Button_remoteNoOutput5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteNoOutput5.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteNoOutput5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteNoOutput5.Location = New System.Drawing.Point(195, 108)
        Me.Button_remoteNoOutput5.Name = "Button_remoteNoOutput5"
        Me.Button_remoteNoOutput5.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteNoOutput5.TabIndex = 79
        Me.Button_remoteNoOutput5.Text = "不输出"
        Me.Button_remoteNoOutput5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteNoOutput5.UseVisualStyleBackColor = True
        '
        'Button_remoteOutput5
        '
        Me.Button_remoteOutput5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteOutput5.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteOutput5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteOutput5.Location = New System.Drawing.Point(158, 108)
        Me.Button_remoteOutput5.Name = "Button_remoteOutput5"
        Me.Button_remoteOutput5.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteOutput5.TabIndex = 80
        Me.Button_remoteOutput5.Text = "输出"
        Me.Button_remoteOutput5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteOutput5.UseVisualStyleBackColor = True
        '
        'Button_remoteNoOutput4
        '
        Me.Button_remoteNoOutput4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteNoOutput4.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteNoOutput4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteNoOutput4.Location = New System.Drawing.Point(195, 86)
        Me.Button_remoteNoOutput4.Name = "Button_remoteNoOutput4"
        Me.Button_remoteNoOutput4.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteNoOutput4.TabIndex = 77
        Me.Button_remoteNoOutput4.Text = "不输出"
        Me.Button_remoteNoOutput4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteNoOutput4.UseVisualStyleBackColor = True
        '
        'Button_remoteOutput4
        '
        Me.Button_remoteOutput4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteOutput4.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteOutput4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteOutput4.Location = New System.Drawing.Point(158, 86)
        Me.Button_remoteOutput4.Name = "Button_remoteOutput4"
        Me.Button_remoteOutput4.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteOutput4.TabIndex = 78
        Me.Button_remoteOutput4.Text = "输出"
        Me.Button_remoteOutput4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteOutput4.UseVisualStyleBackColor = True
        '
        'Button_remoteNoOutput3
        '
        Me.Button_remoteNoOutput3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteNoOutput3.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteNoOutput3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteNoOutput3.Location = New System.Drawing.Point(195, 64)
        Me.Button_remoteNoOutput3.Name = "Button_remoteNoOutput3"
        Me.Button_remoteNoOutput3.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteNoOutput3.TabIndex = 75
        Me.Button_remoteNoOutput3.Text = "不输出"
        Me.Button_remoteNoOutput3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteNoOutput3.UseVisualStyleBackColor = True
        '
        'Button_remoteOutput3
        '
        Me.Button_remoteOutput3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteOutput3.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteOutput3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteOutput3.Location = New System.Drawing.Point(158, 64)
        Me.Button_remoteOutput3.Name = "Button_remoteOutput3"
        Me.Button_remoteOutput3.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteOutput3.TabIndex = 76
        Me.Button_remoteOutput3.Text = "输出"
        Me.Button_remoteOutput3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteOutput3.UseVisualStyleBackColor = True
        '
        'Button_remoteNoOutput2
        '
        Me.Button_remoteNoOutput2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteNoOutput2.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteNoOutput2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteNoOutput2.Location = New System.Drawing.Point(195, 42)
        Me.Button_remoteNoOutput2.Name = "Button_remoteNoOutput2"
        Me.Button_remoteNoOutput2.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteNoOutput2.TabIndex = 73
        Me.Button_remoteNoOutput2.Text = "不输出"
        Me.Button_remoteNoOutput2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteNoOutput2.UseVisualStyleBackColor = True
        '
        'Button_remoteOutput2
        '
        Me.Button_remoteOutput2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteOutput2.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteOutput2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteOutput2.Location = New System.Drawing.Point(158, 42)
        Me.Button_remoteOutput2.Name = "Button_remoteOutput2"
        Me.Button_remoteOutput2.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteOutput2.TabIndex = 74
        Me.Button_remoteOutput2.Text = "输出"
        Me.Button_remoteOutput2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteOutput2.UseVisualStyleBackColor = True
        '
        'Button_remoteNoOutput1
        '
        Me.Button_remoteNoOutput1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteNoOutput1.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteNoOutput1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteNoOutput1.Location = New System.Drawing.Point(195, 21)
        Me.Button_remoteNoOutput1.Name = "Button_remoteNoOutput1"
        Me.Button_remoteNoOutput1.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteNoOutput1.TabIndex = 71
        Me.Button_remoteNoOutput1.Text = "不输出"
        Me.Button_remoteNoOutput1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteNoOutput1.UseVisualStyleBackColor = True
        '
        'Button_remoteOutput1
        '
        Me.Button_remoteOutput1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_remoteOutput1.ForeColor = System.Drawing.Color.Black
        Me.Button_remoteOutput1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_remoteOutput1.Location = New System.Drawing.Point(158, 21)
        Me.Button_remoteOutput1.Name = "Button_remoteOutput1"
        Me.Button_remoteOutput1.Size = New System.Drawing.Size(38, 20)
        Me.Button_remoteOutput1.TabIndex = 72
        Me.Button_remoteOutput1.Text = "输出"
        Me.Button_remoteOutput1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_remoteOutput1.UseVisualStyleBackColor = True
        '
        'PictureBox_Output7
        '
        Me.PictureBox_Output7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Output7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Output7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_Output7.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_Output7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Output7.Location = New System.Drawing.Point(235, 156)
        Me.PictureBox_Output7.Name = "PictureBox_Output7"
        Me.PictureBox_Output7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Output7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Output7.TabIndex = 70
        Me.PictureBox_Output7.TabStop = False
        '
        'Label_name_Output7
        '
        Me.Label_name_Output7.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_Output7.ForeColor = System.Drawing.Color.Black
        Me.Label_name_Output7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_Output7.Location = New System.Drawing.Point(9, 155)
        Me.Label_name_Output7.Name = "Label_name_Output7"
        Me.Label_name_Output7.Size = New System.Drawing.Size(242, 18)
        Me.Label_name_Output7.TabIndex = 69
        Me.Label_name_Output7.Text = "输出口 7"
        '
        'PictureBox_Output6
        '
        Me.PictureBox_Output6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Output6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Output6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_Output6.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_Output6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Output6.Location = New System.Drawing.Point(235, 134)
        Me.PictureBox_Output6.Name = "PictureBox_Output6"
        Me.PictureBox_Output6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Output6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Output6.TabIndex = 66
        Me.PictureBox_Output6.TabStop = False
        '
        'PictureBox_Output_Crank
        '
        Me.PictureBox_Output_Crank.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Output_Crank.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Output_Crank.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_Output_Crank.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_Output_Crank.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Output_Crank.Location = New System.Drawing.Point(235, 180)
        Me.PictureBox_Output_Crank.Name = "PictureBox_Output_Crank"
        Me.PictureBox_Output_Crank.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Output_Crank.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Output_Crank.TabIndex = 65
        Me.PictureBox_Output_Crank.TabStop = False
        '
        'PictureBox_Output5
        '
        Me.PictureBox_Output5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Output5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Output5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_Output5.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_Output5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Output5.Location = New System.Drawing.Point(235, 112)
        Me.PictureBox_Output5.Name = "PictureBox_Output5"
        Me.PictureBox_Output5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Output5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Output5.TabIndex = 26
        Me.PictureBox_Output5.TabStop = False
        '
        'PictureBox_Output4
        '
        Me.PictureBox_Output4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Output4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Output4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_Output4.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_Output4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Output4.Location = New System.Drawing.Point(235, 90)
        Me.PictureBox_Output4.Name = "PictureBox_Output4"
        Me.PictureBox_Output4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Output4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Output4.TabIndex = 26
        Me.PictureBox_Output4.TabStop = False
        '
        'PictureBox_Output3
        '
        Me.PictureBox_Output3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Output3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Output3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_Output3.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_Output3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Output3.Location = New System.Drawing.Point(235, 68)
        Me.PictureBox_Output3.Name = "PictureBox_Output3"
        Me.PictureBox_Output3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Output3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Output3.TabIndex = 24
        Me.PictureBox_Output3.TabStop = False
        '
        'PictureBox_Output2
        '
        Me.PictureBox_Output2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Output2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Output2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_Output2.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_Output2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Output2.Location = New System.Drawing.Point(235, 46)
        Me.PictureBox_Output2.Name = "PictureBox_Output2"
        Me.PictureBox_Output2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Output2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Output2.TabIndex = 22
        Me.PictureBox_Output2.TabStop = False
        '
        'PictureBox_Output1
        '
        Me.PictureBox_Output1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Output1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Output1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_Output1.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_Output1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Output1.Location = New System.Drawing.Point(235, 24)
        Me.PictureBox_Output1.Name = "PictureBox_Output1"
        Me.PictureBox_Output1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Output1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Output1.TabIndex = 20
        Me.PictureBox_Output1.TabStop = False
        '
        'Label_name_Output4
        '
        Me.Label_name_Output4.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_Output4.ForeColor = System.Drawing.Color.Black
        Me.Label_name_Output4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_Output4.Location = New System.Drawing.Point(9, 89)
        Me.Label_name_Output4.Name = "Label_name_Output4"
        Me.Label_name_Output4.Size = New System.Drawing.Size(242, 18)
        Me.Label_name_Output4.TabIndex = 21
        Me.Label_name_Output4.Text = "输出口 4"
        '
        'Label_name_Output3
        '
        Me.Label_name_Output3.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_Output3.ForeColor = System.Drawing.Color.Black
        Me.Label_name_Output3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_Output3.Location = New System.Drawing.Point(9, 67)
        Me.Label_name_Output3.Name = "Label_name_Output3"
        Me.Label_name_Output3.Size = New System.Drawing.Size(242, 18)
        Me.Label_name_Output3.TabIndex = 19
        Me.Label_name_Output3.Text = "输出口 3"
        '
        'Label_name_Output1
        '
        Me.Label_name_Output1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_Output1.ForeColor = System.Drawing.Color.Black
        Me.Label_name_Output1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_Output1.Location = New System.Drawing.Point(9, 23)
        Me.Label_name_Output1.Name = "Label_name_Output1"
        Me.Label_name_Output1.Size = New System.Drawing.Size(242, 18)
        Me.Label_name_Output1.TabIndex = 17
        Me.Label_name_Output1.Text = "输出口 1"
        '
        'Label_name_Output2
        '
        Me.Label_name_Output2.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_Output2.ForeColor = System.Drawing.Color.Black
        Me.Label_name_Output2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_Output2.Location = New System.Drawing.Point(9, 45)
        Me.Label_name_Output2.Name = "Label_name_Output2"
        Me.Label_name_Output2.Size = New System.Drawing.Size(242, 18)
        Me.Label_name_Output2.TabIndex = 17
        Me.Label_name_Output2.Text = "输出口 2"
        '
        'TmrDisplay
        '
        Me.TmrDisplay.Interval = 300
        '
        'Label_value_engineStatus
        '
        Me.Label_value_engineStatus.BackColor = System.Drawing.SystemColors.Control
        Me.Label_value_engineStatus.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_value_engineStatus.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_engineStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_engineStatus.Location = New System.Drawing.Point(140, 25)
        Me.Label_value_engineStatus.Name = "Label_value_engineStatus"
        Me.Label_value_engineStatus.Size = New System.Drawing.Size(263, 18)
        Me.Label_value_engineStatus.TabIndex = 36
        Me.Label_value_engineStatus.Text = "- - -"
        Me.Label_value_engineStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_name_charger
        '
        Me.Label_name_charger.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_charger.ForeColor = System.Drawing.Color.Black
        Me.Label_name_charger.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_charger.Location = New System.Drawing.Point(6, 66)
        Me.Label_name_charger.Name = "Label_name_charger"
        Me.Label_name_charger.Size = New System.Drawing.Size(97, 18)
        Me.Label_name_charger.TabIndex = 25
        Me.Label_name_charger.Text = "D+电压"
        '
        'Label_name_battery
        '
        Me.Label_name_battery.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_battery.ForeColor = System.Drawing.Color.Black
        Me.Label_name_battery.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_battery.Location = New System.Drawing.Point(6, 45)
        Me.Label_name_battery.Name = "Label_name_battery"
        Me.Label_name_battery.Size = New System.Drawing.Size(97, 18)
        Me.Label_name_battery.TabIndex = 24
        Me.Label_name_battery.Text = "电池电压"
        '
        'Label_name_speed
        '
        Me.Label_name_speed.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_speed.ForeColor = System.Drawing.Color.Black
        Me.Label_name_speed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_speed.Location = New System.Drawing.Point(6, 24)
        Me.Label_name_speed.Name = "Label_name_speed"
        Me.Label_name_speed.Size = New System.Drawing.Size(97, 18)
        Me.Label_name_speed.TabIndex = 23
        Me.Label_name_speed.Text = "发动机转速"
        '
        'Label_value_charger
        '
        Me.Label_value_charger.AutoSize = True
        Me.Label_value_charger.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_charger.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_charger.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_charger.Location = New System.Drawing.Point(108, 66)
        Me.Label_value_charger.Name = "Label_value_charger"
        Me.Label_value_charger.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_charger.TabIndex = 1
        Me.Label_value_charger.Text = "- - -"
        Me.Label_value_charger.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_accumulativeTotal
        '
        Me.GroupBox_accumulativeTotal.Controls.Add(Me.Label_name_TotalGenKwh)
        Me.GroupBox_accumulativeTotal.Controls.Add(Me.Label_value_TotalGenKwh)
        Me.GroupBox_accumulativeTotal.Controls.Add(Me.Label_name_totalLowBatVoltStartTime)
        Me.GroupBox_accumulativeTotal.Controls.Add(Me.Label_value_totalLowBatVoltStartTime)
        Me.GroupBox_accumulativeTotal.Controls.Add(Me.Label_name_totalStartTimes)
        Me.GroupBox_accumulativeTotal.Controls.Add(Me.Label_name_TotalRunTime)
        Me.GroupBox_accumulativeTotal.Controls.Add(Me.Label_value_totalStartTimes)
        Me.GroupBox_accumulativeTotal.Controls.Add(Me.Label_value_TotalRunTime)
        Me.GroupBox_accumulativeTotal.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox_accumulativeTotal.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_accumulativeTotal.Location = New System.Drawing.Point(732, 263)
        Me.GroupBox_accumulativeTotal.Name = "GroupBox_accumulativeTotal"
        Me.GroupBox_accumulativeTotal.Size = New System.Drawing.Size(198, 130)
        Me.GroupBox_accumulativeTotal.TabIndex = 69
        Me.GroupBox_accumulativeTotal.TabStop = False
        Me.GroupBox_accumulativeTotal.Text = "累计开机"
        '
        'Label_name_TotalGenKwh
        '
        Me.Label_name_TotalGenKwh.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_TotalGenKwh.ForeColor = System.Drawing.Color.Black
        Me.Label_name_TotalGenKwh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_TotalGenKwh.Location = New System.Drawing.Point(6, 46)
        Me.Label_name_TotalGenKwh.Name = "Label_name_TotalGenKwh"
        Me.Label_name_TotalGenKwh.Size = New System.Drawing.Size(59, 16)
        Me.Label_name_TotalGenKwh.TabIndex = 196
        Me.Label_name_TotalGenKwh.Text = "电能"
        '
        'Label_value_TotalGenKwh
        '
        Me.Label_value_TotalGenKwh.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_TotalGenKwh.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_TotalGenKwh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_TotalGenKwh.Location = New System.Drawing.Point(65, 45)
        Me.Label_value_TotalGenKwh.Name = "Label_value_TotalGenKwh"
        Me.Label_value_TotalGenKwh.Size = New System.Drawing.Size(125, 18)
        Me.Label_value_TotalGenKwh.TabIndex = 195
        Me.Label_value_TotalGenKwh.Text = "- - -"
        Me.Label_value_TotalGenKwh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_name_totalLowBatVoltStartTime
        '
        Me.Label_name_totalLowBatVoltStartTime.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_totalLowBatVoltStartTime.ForeColor = System.Drawing.Color.Black
        Me.Label_name_totalLowBatVoltStartTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_totalLowBatVoltStartTime.Location = New System.Drawing.Point(6, 88)
        Me.Label_name_totalLowBatVoltStartTime.Name = "Label_name_totalLowBatVoltStartTime"
        Me.Label_name_totalLowBatVoltStartTime.Size = New System.Drawing.Size(138, 16)
        Me.Label_name_totalLowBatVoltStartTime.TabIndex = 12
        Me.Label_name_totalLowBatVoltStartTime.Text = "电池欠压开机时间"
        '
        'Label_value_totalLowBatVoltStartTime
        '
        Me.Label_value_totalLowBatVoltStartTime.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_totalLowBatVoltStartTime.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_totalLowBatVoltStartTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_totalLowBatVoltStartTime.Location = New System.Drawing.Point(65, 105)
        Me.Label_value_totalLowBatVoltStartTime.Name = "Label_value_totalLowBatVoltStartTime"
        Me.Label_value_totalLowBatVoltStartTime.Size = New System.Drawing.Size(125, 18)
        Me.Label_value_totalLowBatVoltStartTime.TabIndex = 11
        Me.Label_value_totalLowBatVoltStartTime.Text = "- - -"
        Me.Label_value_totalLowBatVoltStartTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_name_totalStartTimes
        '
        Me.Label_name_totalStartTimes.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_totalStartTimes.ForeColor = System.Drawing.Color.Black
        Me.Label_name_totalStartTimes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_totalStartTimes.Location = New System.Drawing.Point(6, 67)
        Me.Label_name_totalStartTimes.Name = "Label_name_totalStartTimes"
        Me.Label_name_totalStartTimes.Size = New System.Drawing.Size(59, 16)
        Me.Label_name_totalStartTimes.TabIndex = 10
        Me.Label_name_totalStartTimes.Text = "次数"
        '
        'Label_name_TotalRunTime
        '
        Me.Label_name_TotalRunTime.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_TotalRunTime.ForeColor = System.Drawing.Color.Black
        Me.Label_name_TotalRunTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_TotalRunTime.Location = New System.Drawing.Point(6, 25)
        Me.Label_name_TotalRunTime.Name = "Label_name_TotalRunTime"
        Me.Label_name_TotalRunTime.Size = New System.Drawing.Size(59, 16)
        Me.Label_name_TotalRunTime.TabIndex = 9
        Me.Label_name_TotalRunTime.Text = "时间"
        '
        'Label_value_totalStartTimes
        '
        Me.Label_value_totalStartTimes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_totalStartTimes.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_totalStartTimes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_totalStartTimes.Location = New System.Drawing.Point(65, 66)
        Me.Label_value_totalStartTimes.Name = "Label_value_totalStartTimes"
        Me.Label_value_totalStartTimes.Size = New System.Drawing.Size(125, 18)
        Me.Label_value_totalStartTimes.TabIndex = 8
        Me.Label_value_totalStartTimes.Text = "- - -"
        Me.Label_value_totalStartTimes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_TotalRunTime
        '
        Me.Label_value_TotalRunTime.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_TotalRunTime.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_TotalRunTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_TotalRunTime.Location = New System.Drawing.Point(65, 24)
        Me.Label_value_TotalRunTime.Name = "Label_value_TotalRunTime"
        Me.Label_value_TotalRunTime.Size = New System.Drawing.Size(125, 18)
        Me.Label_value_TotalRunTime.TabIndex = 1
        Me.Label_value_TotalRunTime.Text = "- - -"
        Me.Label_value_TotalRunTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_availableMachineTime
        '
        Me.GroupBox_availableMachineTime.Controls.Add(Me.Label_name_tempGenKwh)
        Me.GroupBox_availableMachineTime.Controls.Add(Me.Label_value_tempGenKwh)
        Me.GroupBox_availableMachineTime.Controls.Add(Me.Label_name_tempRunTime)
        Me.GroupBox_availableMachineTime.Controls.Add(Me.Label_value_tempRunTime)
        Me.GroupBox_availableMachineTime.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox_availableMachineTime.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_availableMachineTime.Location = New System.Drawing.Point(735, 187)
        Me.GroupBox_availableMachineTime.Name = "GroupBox_availableMachineTime"
        Me.GroupBox_availableMachineTime.Size = New System.Drawing.Size(195, 70)
        Me.GroupBox_availableMachineTime.TabIndex = 70
        Me.GroupBox_availableMachineTime.TabStop = False
        Me.GroupBox_availableMachineTime.Text = "本次开机"
        '
        'Label_name_tempGenKwh
        '
        Me.Label_name_tempGenKwh.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_tempGenKwh.ForeColor = System.Drawing.Color.Black
        Me.Label_name_tempGenKwh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_tempGenKwh.Location = New System.Drawing.Point(6, 45)
        Me.Label_name_tempGenKwh.Name = "Label_name_tempGenKwh"
        Me.Label_name_tempGenKwh.Size = New System.Drawing.Size(59, 16)
        Me.Label_name_tempGenKwh.TabIndex = 193
        Me.Label_name_tempGenKwh.Text = "电能"
        '
        'Label_value_tempGenKwh
        '
        Me.Label_value_tempGenKwh.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_tempGenKwh.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_tempGenKwh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_tempGenKwh.Location = New System.Drawing.Point(65, 44)
        Me.Label_value_tempGenKwh.Name = "Label_value_tempGenKwh"
        Me.Label_value_tempGenKwh.Size = New System.Drawing.Size(125, 18)
        Me.Label_value_tempGenKwh.TabIndex = 192
        Me.Label_value_tempGenKwh.Text = "- - -"
        Me.Label_value_tempGenKwh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_name_tempRunTime
        '
        Me.Label_name_tempRunTime.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_tempRunTime.ForeColor = System.Drawing.Color.Black
        Me.Label_name_tempRunTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_tempRunTime.Location = New System.Drawing.Point(6, 24)
        Me.Label_name_tempRunTime.Name = "Label_name_tempRunTime"
        Me.Label_name_tempRunTime.Size = New System.Drawing.Size(59, 16)
        Me.Label_name_tempRunTime.TabIndex = 10
        Me.Label_name_tempRunTime.Text = "时间"
        '
        'Label_value_tempRunTime
        '
        Me.Label_value_tempRunTime.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_tempRunTime.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_tempRunTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_tempRunTime.Location = New System.Drawing.Point(65, 23)
        Me.Label_value_tempRunTime.Name = "Label_value_tempRunTime"
        Me.Label_value_tempRunTime.Size = New System.Drawing.Size(125, 18)
        Me.Label_value_tempRunTime.TabIndex = 8
        Me.Label_value_tempRunTime.Text = "- - -"
        Me.Label_value_tempRunTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_sensor3
        '
        Me.Label_value_sensor3.AutoSize = True
        Me.Label_value_sensor3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_sensor3.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_sensor3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_sensor3.Location = New System.Drawing.Point(170, 66)
        Me.Label_value_sensor3.Name = "Label_value_sensor3"
        Me.Label_value_sensor3.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_sensor3.TabIndex = 1
        Me.Label_value_sensor3.Text = "- - -"
        Me.Label_value_sensor3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_name_sensor1
        '
        Me.Label_name_sensor1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_sensor1.ForeColor = System.Drawing.Color.Black
        Me.Label_name_sensor1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_sensor1.Location = New System.Drawing.Point(6, 24)
        Me.Label_name_sensor1.Name = "Label_name_sensor1"
        Me.Label_name_sensor1.Size = New System.Drawing.Size(150, 18)
        Me.Label_name_sensor1.TabIndex = 0
        Me.Label_name_sensor1.Text = "传感器1"
        '
        'Label_name_sensor3
        '
        Me.Label_name_sensor3.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_sensor3.ForeColor = System.Drawing.Color.Black
        Me.Label_name_sensor3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_sensor3.Location = New System.Drawing.Point(6, 66)
        Me.Label_name_sensor3.Name = "Label_name_sensor3"
        Me.Label_name_sensor3.Size = New System.Drawing.Size(150, 18)
        Me.Label_name_sensor3.TabIndex = 0
        Me.Label_name_sensor3.Text = "传感器3"
        '
        'Label_name_sensor2
        '
        Me.Label_name_sensor2.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_sensor2.ForeColor = System.Drawing.Color.Black
        Me.Label_name_sensor2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_sensor2.Location = New System.Drawing.Point(6, 45)
        Me.Label_name_sensor2.Name = "Label_name_sensor2"
        Me.Label_name_sensor2.Size = New System.Drawing.Size(150, 18)
        Me.Label_name_sensor2.TabIndex = 0
        Me.Label_name_sensor2.Text = "传感器2"
        '
        'Label_value_sensor2
        '
        Me.Label_value_sensor2.AutoSize = True
        Me.Label_value_sensor2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_sensor2.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_sensor2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_sensor2.Location = New System.Drawing.Point(170, 45)
        Me.Label_value_sensor2.Name = "Label_value_sensor2"
        Me.Label_value_sensor2.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_sensor2.TabIndex = 1
        Me.Label_value_sensor2.Text = "- - -"
        Me.Label_value_sensor2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Label_value_sensor1
        '
        Me.Label_value_sensor1.AutoSize = True
        Me.Label_value_sensor1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_sensor1.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_sensor1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_sensor1.Location = New System.Drawing.Point(170, 24)
        Me.Label_value_sensor1.Name = "Label_value_sensor1"
        Me.Label_value_sensor1.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_sensor1.TabIndex = 1
        Me.Label_value_sensor1.Text = "- - -"
        Me.Label_value_sensor1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_battery
        '
        Me.Label_value_battery.AutoSize = True
        Me.Label_value_battery.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_battery.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_battery.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_battery.Location = New System.Drawing.Point(108, 45)
        Me.Label_value_battery.Name = "Label_value_battery"
        Me.Label_value_battery.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_battery.TabIndex = 1
        Me.Label_value_battery.Text = "- - -"
        Me.Label_value_battery.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox_systemStatus)
        Me.Panel1.Controls.Add(Me.GroupBox_InputPortStatus)
        Me.Panel1.Controls.Add(Me.GroupBox_ECU)
        Me.Panel1.Controls.Add(Me.Panel_Key)
        Me.Panel1.Controls.Add(Me.GroupBox_status)
        Me.Panel1.Controls.Add(Me.GroupBox16)
        Me.Panel1.Controls.Add(Me.GroupBox_alarm)
        Me.Panel1.Controls.Add(Me.GroupBox_sensorInfo)
        Me.Panel1.Controls.Add(Me.GroupBox_engineInfo)
        Me.Panel1.Controls.Add(Me.GroupBox_accumulativeTotal)
        Me.Panel1.Controls.Add(Me.GroupBox_availableMachineTime)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(944, 646)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox_systemStatus
        '
        Me.GroupBox_systemStatus.Controls.Add(Me.PictureBox_runLed)
        Me.GroupBox_systemStatus.Controls.Add(Me.Label_name_commonShutdown)
        Me.GroupBox_systemStatus.Controls.Add(Me.PictureBox_commonShutdown)
        Me.GroupBox_systemStatus.Controls.Add(Me.PictureBox_autoMode)
        Me.GroupBox_systemStatus.Controls.Add(Me.PictureBox_commonWarn)
        Me.GroupBox_systemStatus.Controls.Add(Me.PictureBox_commonAlarm)
        Me.GroupBox_systemStatus.Controls.Add(Me.PictureBox_stopMode)
        Me.GroupBox_systemStatus.Controls.Add(Me.PictureBox_manulMode)
        Me.GroupBox_systemStatus.Controls.Add(Me.Label_name_runLed)
        Me.GroupBox_systemStatus.Controls.Add(Me.Label_name_commonWarn)
        Me.GroupBox_systemStatus.Controls.Add(Me.Label_name_commonAlarm)
        Me.GroupBox_systemStatus.Controls.Add(Me.Label_name_stopMode)
        Me.GroupBox_systemStatus.Controls.Add(Me.Label_name_autoMode)
        Me.GroupBox_systemStatus.Controls.Add(Me.Label_name_manulMode)
        Me.GroupBox_systemStatus.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox_systemStatus.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_systemStatus.Location = New System.Drawing.Point(735, 12)
        Me.GroupBox_systemStatus.Name = "GroupBox_systemStatus"
        Me.GroupBox_systemStatus.Size = New System.Drawing.Size(195, 169)
        Me.GroupBox_systemStatus.TabIndex = 78
        Me.GroupBox_systemStatus.TabStop = False
        Me.GroupBox_systemStatus.Text = "系统状态"
        '
        'PictureBox_runLed
        '
        Me.PictureBox_runLed.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_runLed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_runLed.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_runLed.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_runLed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_runLed.Location = New System.Drawing.Point(165, 143)
        Me.PictureBox_runLed.Name = "PictureBox_runLed"
        Me.PictureBox_runLed.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_runLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_runLed.TabIndex = 39
        Me.PictureBox_runLed.TabStop = False
        '
        'Label_name_commonShutdown
        '
        Me.Label_name_commonShutdown.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_commonShutdown.ForeColor = System.Drawing.Color.Black
        Me.Label_name_commonShutdown.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_commonShutdown.Location = New System.Drawing.Point(9, 123)
        Me.Label_name_commonShutdown.Name = "Label_name_commonShutdown"
        Me.Label_name_commonShutdown.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_commonShutdown.TabIndex = 35
        Me.Label_name_commonShutdown.Text = "公共停机指示灯"
        '
        'PictureBox_commonShutdown
        '
        Me.PictureBox_commonShutdown.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_commonShutdown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_commonShutdown.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_commonShutdown.Image = My.Resources.Resources.Red_Ulight
        Me.PictureBox_commonShutdown.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_commonShutdown.Location = New System.Drawing.Point(165, 123)
        Me.PictureBox_commonShutdown.Name = "PictureBox_commonShutdown"
        Me.PictureBox_commonShutdown.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_commonShutdown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_commonShutdown.TabIndex = 38
        Me.PictureBox_commonShutdown.TabStop = False
        '
        'PictureBox_autoMode
        '
        Me.PictureBox_autoMode.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_autoMode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_autoMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_autoMode.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_autoMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_autoMode.Location = New System.Drawing.Point(165, 63)
        Me.PictureBox_autoMode.Name = "PictureBox_autoMode"
        Me.PictureBox_autoMode.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_autoMode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_autoMode.TabIndex = 22
        Me.PictureBox_autoMode.TabStop = False
        '
        'PictureBox_commonWarn
        '
        Me.PictureBox_commonWarn.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_commonWarn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_commonWarn.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_commonWarn.Image = My.Resources.Resources.Yellow_Ulight
        Me.PictureBox_commonWarn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_commonWarn.Location = New System.Drawing.Point(165, 103)
        Me.PictureBox_commonWarn.Name = "PictureBox_commonWarn"
        Me.PictureBox_commonWarn.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_commonWarn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_commonWarn.TabIndex = 38
        Me.PictureBox_commonWarn.TabStop = False
        '
        'PictureBox_commonAlarm
        '
        Me.PictureBox_commonAlarm.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_commonAlarm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_commonAlarm.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_commonAlarm.Image = My.Resources.Resources.Red_Ulight
        Me.PictureBox_commonAlarm.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_commonAlarm.Location = New System.Drawing.Point(165, 83)
        Me.PictureBox_commonAlarm.Name = "PictureBox_commonAlarm"
        Me.PictureBox_commonAlarm.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_commonAlarm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_commonAlarm.TabIndex = 38
        Me.PictureBox_commonAlarm.TabStop = False
        '
        'PictureBox_stopMode
        '
        Me.PictureBox_stopMode.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_stopMode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_stopMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_stopMode.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_stopMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_stopMode.Location = New System.Drawing.Point(165, 23)
        Me.PictureBox_stopMode.Name = "PictureBox_stopMode"
        Me.PictureBox_stopMode.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_stopMode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_stopMode.TabIndex = 20
        Me.PictureBox_stopMode.TabStop = False
        '
        'PictureBox_manulMode
        '
        Me.PictureBox_manulMode.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_manulMode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_manulMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_manulMode.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox_manulMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_manulMode.Location = New System.Drawing.Point(165, 43)
        Me.PictureBox_manulMode.Name = "PictureBox_manulMode"
        Me.PictureBox_manulMode.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_manulMode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_manulMode.TabIndex = 22
        Me.PictureBox_manulMode.TabStop = False
        '
        'Label_name_runLed
        '
        Me.Label_name_runLed.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_runLed.ForeColor = System.Drawing.Color.Black
        Me.Label_name_runLed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_runLed.Location = New System.Drawing.Point(9, 143)
        Me.Label_name_runLed.Name = "Label_name_runLed"
        Me.Label_name_runLed.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_runLed.TabIndex = 34
        Me.Label_name_runLed.Text = "发动机运行指示灯"
        '
        'Label_name_commonWarn
        '
        Me.Label_name_commonWarn.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_commonWarn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_commonWarn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_commonWarn.Location = New System.Drawing.Point(9, 103)
        Me.Label_name_commonWarn.Name = "Label_name_commonWarn"
        Me.Label_name_commonWarn.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_commonWarn.TabIndex = 34
        Me.Label_name_commonWarn.Text = "公共警告指示灯"
        '
        'Label_name_commonAlarm
        '
        Me.Label_name_commonAlarm.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_commonAlarm.ForeColor = System.Drawing.Color.Black
        Me.Label_name_commonAlarm.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_commonAlarm.Location = New System.Drawing.Point(9, 83)
        Me.Label_name_commonAlarm.Name = "Label_name_commonAlarm"
        Me.Label_name_commonAlarm.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_commonAlarm.TabIndex = 34
        Me.Label_name_commonAlarm.Text = "公共报警指示灯"
        '
        'Label_name_stopMode
        '
        Me.Label_name_stopMode.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_stopMode.ForeColor = System.Drawing.Color.Black
        Me.Label_name_stopMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_stopMode.Location = New System.Drawing.Point(9, 23)
        Me.Label_name_stopMode.Name = "Label_name_stopMode"
        Me.Label_name_stopMode.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_stopMode.TabIndex = 17
        Me.Label_name_stopMode.Text = "系统在停机模式"
        '
        'Label_name_autoMode
        '
        Me.Label_name_autoMode.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_autoMode.ForeColor = System.Drawing.Color.Black
        Me.Label_name_autoMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_autoMode.Location = New System.Drawing.Point(9, 63)
        Me.Label_name_autoMode.Name = "Label_name_autoMode"
        Me.Label_name_autoMode.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_autoMode.TabIndex = 17
        Me.Label_name_autoMode.Text = "系统在自动模式"
        '
        'Label_name_manulMode
        '
        Me.Label_name_manulMode.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_manulMode.ForeColor = System.Drawing.Color.Black
        Me.Label_name_manulMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_manulMode.Location = New System.Drawing.Point(9, 43)
        Me.Label_name_manulMode.Name = "Label_name_manulMode"
        Me.Label_name_manulMode.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_manulMode.TabIndex = 17
        Me.Label_name_manulMode.Text = "系统在手动模式"
        '
        'GroupBox_InputPortStatus
        '
        Me.GroupBox_InputPortStatus.Controls.Add(Me.PictureBox_InputPort5)
        Me.GroupBox_InputPortStatus.Controls.Add(Me.PictureBox_InputPort4)
        Me.GroupBox_InputPortStatus.Controls.Add(Me.PictureBox_InputPort3)
        Me.GroupBox_InputPortStatus.Controls.Add(Me.PictureBox_InputPort2)
        Me.GroupBox_InputPortStatus.Controls.Add(Me.PictureBox_InputPort1)
        Me.GroupBox_InputPortStatus.Controls.Add(Me.Picture_BoxEmergencyStop)
        Me.GroupBox_InputPortStatus.Controls.Add(Me.Label_name_InputPort5)
        Me.GroupBox_InputPortStatus.Controls.Add(Me.Label_name_InputPort4)
        Me.GroupBox_InputPortStatus.Controls.Add(Me.Label_name_InputPort3)
        Me.GroupBox_InputPortStatus.Controls.Add(Me.Label_name_InputPort1)
        Me.GroupBox_InputPortStatus.Controls.Add(Me.Label_name_InputPort2)
        Me.GroupBox_InputPortStatus.Controls.Add(Me.Label_name_EmergencyStop)
        Me.GroupBox_InputPortStatus.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox_InputPortStatus.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_InputPortStatus.Location = New System.Drawing.Point(464, 9)
        Me.GroupBox_InputPortStatus.Name = "GroupBox_InputPortStatus"
        Me.GroupBox_InputPortStatus.Size = New System.Drawing.Size(262, 172)
        Me.GroupBox_InputPortStatus.TabIndex = 71
        Me.GroupBox_InputPortStatus.TabStop = False
        Me.GroupBox_InputPortStatus.Text = "输入口"
        '
        'PictureBox_InputPort5
        '
        Me.PictureBox_InputPort5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_InputPort5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_InputPort5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_InputPort5.Image = My.Resources.Resources.开关_断
        Me.PictureBox_InputPort5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_InputPort5.Location = New System.Drawing.Point(222, 120)
        Me.PictureBox_InputPort5.Name = "PictureBox_InputPort5"
        Me.PictureBox_InputPort5.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox_InputPort5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_InputPort5.TabIndex = 18
        Me.PictureBox_InputPort5.TabStop = False
        '
        'PictureBox_InputPort4
        '
        Me.PictureBox_InputPort4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_InputPort4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_InputPort4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_InputPort4.Image = My.Resources.Resources.开关_断
        Me.PictureBox_InputPort4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_InputPort4.Location = New System.Drawing.Point(222, 96)
        Me.PictureBox_InputPort4.Name = "PictureBox_InputPort4"
        Me.PictureBox_InputPort4.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox_InputPort4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_InputPort4.TabIndex = 18
        Me.PictureBox_InputPort4.TabStop = False
        '
        'PictureBox_InputPort3
        '
        Me.PictureBox_InputPort3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_InputPort3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_InputPort3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_InputPort3.Image = My.Resources.Resources.开关_断
        Me.PictureBox_InputPort3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_InputPort3.Location = New System.Drawing.Point(222, 72)
        Me.PictureBox_InputPort3.Name = "PictureBox_InputPort3"
        Me.PictureBox_InputPort3.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox_InputPort3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_InputPort3.TabIndex = 16
        Me.PictureBox_InputPort3.TabStop = False
        '
        'PictureBox_InputPort2
        '
        Me.PictureBox_InputPort2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_InputPort2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_InputPort2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_InputPort2.Image = My.Resources.Resources.开关_断
        Me.PictureBox_InputPort2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_InputPort2.Location = New System.Drawing.Point(222, 48)
        Me.PictureBox_InputPort2.Name = "PictureBox_InputPort2"
        Me.PictureBox_InputPort2.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox_InputPort2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_InputPort2.TabIndex = 14
        Me.PictureBox_InputPort2.TabStop = False
        '
        'PictureBox_InputPort1
        '
        Me.PictureBox_InputPort1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_InputPort1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_InputPort1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox_InputPort1.Image = My.Resources.Resources.开关_断
        Me.PictureBox_InputPort1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_InputPort1.Location = New System.Drawing.Point(222, 24)
        Me.PictureBox_InputPort1.Name = "PictureBox_InputPort1"
        Me.PictureBox_InputPort1.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox_InputPort1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_InputPort1.TabIndex = 1
        Me.PictureBox_InputPort1.TabStop = False
        '
        'Picture_BoxEmergencyStop
        '
        Me.Picture_BoxEmergencyStop.BackColor = System.Drawing.Color.Transparent
        Me.Picture_BoxEmergencyStop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Picture_BoxEmergencyStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_BoxEmergencyStop.Image = My.Resources.Resources.急停_断
        Me.Picture_BoxEmergencyStop.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Picture_BoxEmergencyStop.Location = New System.Drawing.Point(216, 140)
        Me.Picture_BoxEmergencyStop.Name = "Picture_BoxEmergencyStop"
        Me.Picture_BoxEmergencyStop.Size = New System.Drawing.Size(39, 23)
        Me.Picture_BoxEmergencyStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture_BoxEmergencyStop.TabIndex = 57
        Me.Picture_BoxEmergencyStop.TabStop = False
        Me.Picture_BoxEmergencyStop.Visible = False
        '
        'Label_name_InputPort5
        '
        Me.Label_name_InputPort5.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_InputPort5.ForeColor = System.Drawing.Color.Black
        Me.Label_name_InputPort5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_InputPort5.Location = New System.Drawing.Point(11, 119)
        Me.Label_name_InputPort5.Name = "Label_name_InputPort5"
        Me.Label_name_InputPort5.Size = New System.Drawing.Size(210, 18)
        Me.Label_name_InputPort5.TabIndex = 17
        Me.Label_name_InputPort5.Text = "输入口 5"
        '
        'Label_name_InputPort4
        '
        Me.Label_name_InputPort4.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_InputPort4.ForeColor = System.Drawing.Color.Black
        Me.Label_name_InputPort4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_InputPort4.Location = New System.Drawing.Point(11, 95)
        Me.Label_name_InputPort4.Name = "Label_name_InputPort4"
        Me.Label_name_InputPort4.Size = New System.Drawing.Size(210, 18)
        Me.Label_name_InputPort4.TabIndex = 17
        Me.Label_name_InputPort4.Text = "输入口 4"
        '
        'Label_name_InputPort3
        '
        Me.Label_name_InputPort3.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_InputPort3.ForeColor = System.Drawing.Color.Black
        Me.Label_name_InputPort3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_InputPort3.Location = New System.Drawing.Point(11, 71)
        Me.Label_name_InputPort3.Name = "Label_name_InputPort3"
        Me.Label_name_InputPort3.Size = New System.Drawing.Size(210, 18)
        Me.Label_name_InputPort3.TabIndex = 15
        Me.Label_name_InputPort3.Text = "输入口 3"
        '
        'Label_name_InputPort1
        '
        Me.Label_name_InputPort1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_InputPort1.ForeColor = System.Drawing.Color.Black
        Me.Label_name_InputPort1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_InputPort1.Location = New System.Drawing.Point(11, 23)
        Me.Label_name_InputPort1.Name = "Label_name_InputPort1"
        Me.Label_name_InputPort1.Size = New System.Drawing.Size(210, 18)
        Me.Label_name_InputPort1.TabIndex = 13
        Me.Label_name_InputPort1.Text = "输入口 1"
        '
        'Label_name_InputPort2
        '
        Me.Label_name_InputPort2.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_InputPort2.ForeColor = System.Drawing.Color.Black
        Me.Label_name_InputPort2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_InputPort2.Location = New System.Drawing.Point(11, 47)
        Me.Label_name_InputPort2.Name = "Label_name_InputPort2"
        Me.Label_name_InputPort2.Size = New System.Drawing.Size(210, 18)
        Me.Label_name_InputPort2.TabIndex = 0
        Me.Label_name_InputPort2.Text = "输入口 2"
        '
        'Label_name_EmergencyStop
        '
        Me.Label_name_EmergencyStop.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_EmergencyStop.ForeColor = System.Drawing.Color.Black
        Me.Label_name_EmergencyStop.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_EmergencyStop.Location = New System.Drawing.Point(11, 142)
        Me.Label_name_EmergencyStop.Name = "Label_name_EmergencyStop"
        Me.Label_name_EmergencyStop.Size = New System.Drawing.Size(199, 18)
        Me.Label_name_EmergencyStop.TabIndex = 58
        Me.Label_name_EmergencyStop.Text = "紧急停机"
        Me.Label_name_EmergencyStop.Visible = False
        '
        'GroupBox_ECU
        '
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_oilPressure)
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_collantTemperature)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_collantTemperature)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_oilPressure)
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_TurboPress)
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_ExhaustTemp)
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_InletTemp)
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_fuelTemp)
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_oilTemp)
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_CoolantLevel)
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_totalFuelConsume)
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_fuelPress)
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_CoolantPress)
        Me.GroupBox_ECU.Controls.Add(Me.Label_value_FuelConsume)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_CoolantPress)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_fuelPress)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_oilTemp)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_CoolantLevel)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_totalFuelConsume)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_fuelTemp)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_FuelConsume)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_InletTemp)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_TurboPress)
        Me.GroupBox_ECU.Controls.Add(Me.Label_name_ExhaustTemp)
        Me.GroupBox_ECU.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox_ECU.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_ECU.Location = New System.Drawing.Point(7, 211)
        Me.GroupBox_ECU.Name = "GroupBox_ECU"
        Me.GroupBox_ECU.Size = New System.Drawing.Size(440, 164)
        Me.GroupBox_ECU.TabIndex = 67
        Me.GroupBox_ECU.TabStop = False
        Me.GroupBox_ECU.Text = "发动机增强信息"
        '
        'Label_value_oilPressure
        '
        Me.Label_value_oilPressure.AutoSize = True
        Me.Label_value_oilPressure.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_oilPressure.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_oilPressure.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_oilPressure.Location = New System.Drawing.Point(296, 23)
        Me.Label_value_oilPressure.Name = "Label_value_oilPressure"
        Me.Label_value_oilPressure.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_oilPressure.TabIndex = 24
        Me.Label_value_oilPressure.Text = "- - -"
        Me.Label_value_oilPressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_collantTemperature
        '
        Me.Label_value_collantTemperature.AutoSize = True
        Me.Label_value_collantTemperature.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_collantTemperature.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_collantTemperature.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_collantTemperature.Location = New System.Drawing.Point(106, 23)
        Me.Label_value_collantTemperature.Name = "Label_value_collantTemperature"
        Me.Label_value_collantTemperature.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_collantTemperature.TabIndex = 23
        Me.Label_value_collantTemperature.Text = "- - -"
        Me.Label_value_collantTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_name_collantTemperature
        '
        Me.Label_name_collantTemperature.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_collantTemperature.ForeColor = System.Drawing.Color.Black
        Me.Label_name_collantTemperature.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_collantTemperature.Location = New System.Drawing.Point(6, 24)
        Me.Label_name_collantTemperature.Name = "Label_name_collantTemperature"
        Me.Label_name_collantTemperature.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_collantTemperature.TabIndex = 25
        Me.Label_name_collantTemperature.Text = "冷却液温度"
        '
        'Label_name_oilPressure
        '
        Me.Label_name_oilPressure.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_oilPressure.ForeColor = System.Drawing.Color.Black
        Me.Label_name_oilPressure.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_oilPressure.Location = New System.Drawing.Point(194, 24)
        Me.Label_name_oilPressure.Name = "Label_name_oilPressure"
        Me.Label_name_oilPressure.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_oilPressure.TabIndex = 26
        Me.Label_name_oilPressure.Text = "机油压力"
        '
        'Label_value_TurboPress
        '
        Me.Label_value_TurboPress.AutoSize = True
        Me.Label_value_TurboPress.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_TurboPress.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_TurboPress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_TurboPress.Location = New System.Drawing.Point(106, 86)
        Me.Label_value_TurboPress.Name = "Label_value_TurboPress"
        Me.Label_value_TurboPress.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_TurboPress.TabIndex = 1
        Me.Label_value_TurboPress.Text = "- - -"
        Me.Label_value_TurboPress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_ExhaustTemp
        '
        Me.Label_value_ExhaustTemp.AutoSize = True
        Me.Label_value_ExhaustTemp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_ExhaustTemp.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_ExhaustTemp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_ExhaustTemp.Location = New System.Drawing.Point(106, 128)
        Me.Label_value_ExhaustTemp.Name = "Label_value_ExhaustTemp"
        Me.Label_value_ExhaustTemp.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_ExhaustTemp.TabIndex = 1
        Me.Label_value_ExhaustTemp.Text = "- - -"
        Me.Label_value_ExhaustTemp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_InletTemp
        '
        Me.Label_value_InletTemp.AutoSize = True
        Me.Label_value_InletTemp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_InletTemp.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_InletTemp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_InletTemp.Location = New System.Drawing.Point(106, 107)
        Me.Label_value_InletTemp.Name = "Label_value_InletTemp"
        Me.Label_value_InletTemp.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_InletTemp.TabIndex = 1
        Me.Label_value_InletTemp.Text = "- - -"
        Me.Label_value_InletTemp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_fuelTemp
        '
        Me.Label_value_fuelTemp.AutoSize = True
        Me.Label_value_fuelTemp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_fuelTemp.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_fuelTemp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_fuelTemp.Location = New System.Drawing.Point(296, 65)
        Me.Label_value_fuelTemp.Name = "Label_value_fuelTemp"
        Me.Label_value_fuelTemp.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_fuelTemp.TabIndex = 1
        Me.Label_value_fuelTemp.Text = "- - -"
        Me.Label_value_fuelTemp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_oilTemp
        '
        Me.Label_value_oilTemp.AutoSize = True
        Me.Label_value_oilTemp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_oilTemp.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_oilTemp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_oilTemp.Location = New System.Drawing.Point(296, 86)
        Me.Label_value_oilTemp.Name = "Label_value_oilTemp"
        Me.Label_value_oilTemp.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_oilTemp.TabIndex = 1
        Me.Label_value_oilTemp.Text = "- - -"
        Me.Label_value_oilTemp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_CoolantLevel
        '
        Me.Label_value_CoolantLevel.AutoSize = True
        Me.Label_value_CoolantLevel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_CoolantLevel.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_CoolantLevel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_CoolantLevel.Location = New System.Drawing.Point(296, 44)
        Me.Label_value_CoolantLevel.Name = "Label_value_CoolantLevel"
        Me.Label_value_CoolantLevel.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_CoolantLevel.TabIndex = 1
        Me.Label_value_CoolantLevel.Text = "- - -"
        Me.Label_value_CoolantLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_totalFuelConsume
        '
        Me.Label_value_totalFuelConsume.AutoSize = True
        Me.Label_value_totalFuelConsume.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_totalFuelConsume.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_totalFuelConsume.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_totalFuelConsume.Location = New System.Drawing.Point(296, 128)
        Me.Label_value_totalFuelConsume.Name = "Label_value_totalFuelConsume"
        Me.Label_value_totalFuelConsume.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_totalFuelConsume.TabIndex = 1
        Me.Label_value_totalFuelConsume.Text = "- - -"
        Me.Label_value_totalFuelConsume.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_fuelPress
        '
        Me.Label_value_fuelPress.AutoSize = True
        Me.Label_value_fuelPress.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_fuelPress.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_fuelPress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_fuelPress.Location = New System.Drawing.Point(106, 65)
        Me.Label_value_fuelPress.Name = "Label_value_fuelPress"
        Me.Label_value_fuelPress.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_fuelPress.TabIndex = 1
        Me.Label_value_fuelPress.Text = "- - -"
        Me.Label_value_fuelPress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_CoolantPress
        '
        Me.Label_value_CoolantPress.AutoSize = True
        Me.Label_value_CoolantPress.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_CoolantPress.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_CoolantPress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_CoolantPress.Location = New System.Drawing.Point(106, 44)
        Me.Label_value_CoolantPress.Name = "Label_value_CoolantPress"
        Me.Label_value_CoolantPress.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_CoolantPress.TabIndex = 0
        Me.Label_value_CoolantPress.Text = "- - -"
        Me.Label_value_CoolantPress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_value_FuelConsume
        '
        Me.Label_value_FuelConsume.AutoSize = True
        Me.Label_value_FuelConsume.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_FuelConsume.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_FuelConsume.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_FuelConsume.Location = New System.Drawing.Point(296, 107)
        Me.Label_value_FuelConsume.Name = "Label_value_FuelConsume"
        Me.Label_value_FuelConsume.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_FuelConsume.TabIndex = 1
        Me.Label_value_FuelConsume.Text = "- - -"
        Me.Label_value_FuelConsume.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_name_CoolantPress
        '
        Me.Label_name_CoolantPress.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_CoolantPress.ForeColor = System.Drawing.Color.Black
        Me.Label_name_CoolantPress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_CoolantPress.Location = New System.Drawing.Point(6, 45)
        Me.Label_name_CoolantPress.Name = "Label_name_CoolantPress"
        Me.Label_name_CoolantPress.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_CoolantPress.TabIndex = 15
        Me.Label_name_CoolantPress.Text = "冷却液压力"
        '
        'Label_name_fuelPress
        '
        Me.Label_name_fuelPress.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_fuelPress.ForeColor = System.Drawing.Color.Black
        Me.Label_name_fuelPress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_fuelPress.Location = New System.Drawing.Point(6, 66)
        Me.Label_name_fuelPress.Name = "Label_name_fuelPress"
        Me.Label_name_fuelPress.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_fuelPress.TabIndex = 16
        Me.Label_name_fuelPress.Text = "燃油压力"
        '
        'Label_name_oilTemp
        '
        Me.Label_name_oilTemp.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_oilTemp.ForeColor = System.Drawing.Color.Black
        Me.Label_name_oilTemp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_oilTemp.Location = New System.Drawing.Point(194, 87)
        Me.Label_name_oilTemp.Name = "Label_name_oilTemp"
        Me.Label_name_oilTemp.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_oilTemp.TabIndex = 22
        Me.Label_name_oilTemp.Text = "机油温度"
        '
        'Label_name_CoolantLevel
        '
        Me.Label_name_CoolantLevel.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_CoolantLevel.ForeColor = System.Drawing.Color.Black
        Me.Label_name_CoolantLevel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_CoolantLevel.Location = New System.Drawing.Point(194, 45)
        Me.Label_name_CoolantLevel.Name = "Label_name_CoolantLevel"
        Me.Label_name_CoolantLevel.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_CoolantLevel.TabIndex = 22
        Me.Label_name_CoolantLevel.Text = "冷却液位"
        '
        'Label_name_totalFuelConsume
        '
        Me.Label_name_totalFuelConsume.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_totalFuelConsume.ForeColor = System.Drawing.Color.Black
        Me.Label_name_totalFuelConsume.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_totalFuelConsume.Location = New System.Drawing.Point(194, 129)
        Me.Label_name_totalFuelConsume.Name = "Label_name_totalFuelConsume"
        Me.Label_name_totalFuelConsume.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_totalFuelConsume.TabIndex = 22
        Me.Label_name_totalFuelConsume.Text = "累计燃油消耗"
        '
        'Label_name_fuelTemp
        '
        Me.Label_name_fuelTemp.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_fuelTemp.ForeColor = System.Drawing.Color.Black
        Me.Label_name_fuelTemp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_fuelTemp.Location = New System.Drawing.Point(194, 66)
        Me.Label_name_fuelTemp.Name = "Label_name_fuelTemp"
        Me.Label_name_fuelTemp.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_fuelTemp.TabIndex = 17
        Me.Label_name_fuelTemp.Text = "燃油温度"
        '
        'Label_name_FuelConsume
        '
        Me.Label_name_FuelConsume.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_FuelConsume.ForeColor = System.Drawing.Color.Black
        Me.Label_name_FuelConsume.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_FuelConsume.Location = New System.Drawing.Point(194, 108)
        Me.Label_name_FuelConsume.Name = "Label_name_FuelConsume"
        Me.Label_name_FuelConsume.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_FuelConsume.TabIndex = 21
        Me.Label_name_FuelConsume.Text = "燃油消耗"
        '
        'Label_name_InletTemp
        '
        Me.Label_name_InletTemp.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_InletTemp.ForeColor = System.Drawing.Color.Black
        Me.Label_name_InletTemp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_InletTemp.Location = New System.Drawing.Point(6, 108)
        Me.Label_name_InletTemp.Name = "Label_name_InletTemp"
        Me.Label_name_InletTemp.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_InletTemp.TabIndex = 18
        Me.Label_name_InletTemp.Text = "进气口温度"
        '
        'Label_name_TurboPress
        '
        Me.Label_name_TurboPress.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_TurboPress.ForeColor = System.Drawing.Color.Black
        Me.Label_name_TurboPress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_TurboPress.Location = New System.Drawing.Point(6, 87)
        Me.Label_name_TurboPress.Name = "Label_name_TurboPress"
        Me.Label_name_TurboPress.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_TurboPress.TabIndex = 20
        Me.Label_name_TurboPress.Text = "涡轮压力"
        '
        'Label_name_ExhaustTemp
        '
        Me.Label_name_ExhaustTemp.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_ExhaustTemp.ForeColor = System.Drawing.Color.Black
        Me.Label_name_ExhaustTemp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_ExhaustTemp.Location = New System.Drawing.Point(6, 129)
        Me.Label_name_ExhaustTemp.Name = "Label_name_ExhaustTemp"
        Me.Label_name_ExhaustTemp.Size = New System.Drawing.Size(100, 16)
        Me.Label_name_ExhaustTemp.TabIndex = 19
        Me.Label_name_ExhaustTemp.Text = "排气口温度"
        '
        'Panel_Key
        '
        Me.Panel_Key.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Key.Controls.Add(Me.PictureBox_key_reset)
        Me.Panel_Key.Controls.Add(Me.PictureBox_led_autoSunsetStart)
        Me.Panel_Key.Controls.Add(Me.PictureBox_led_autoScheduledStart)
        Me.Panel_Key.Controls.Add(Me.PictureBox_key_Sunset)
        Me.Panel_Key.Controls.Add(Me.PictureBox_key_ScheduledStart)
        Me.Panel_Key.Controls.Add(Me.PictureBox_key_remoteStart)
        Me.Panel_Key.Controls.Add(Me.PictureBox_key_lightOff)
        Me.Panel_Key.Controls.Add(Me.PictureBox_key_lightOn)
        Me.Panel_Key.Controls.Add(Me.PictureBox_key_stop)
        Me.Panel_Key.Controls.Add(Me.PictureBox_key_manu)
        Me.Panel_Key.Controls.Add(Me.PictureBox_key_start)
        Me.Panel_Key.Controls.Add(Me.PictureBox_led_stop)
        Me.Panel_Key.Controls.Add(Me.PictureBox_led_manu)
        Me.Panel_Key.Controls.Add(Me.PictureBox_led_autoRemoteStart)
        Me.Panel_Key.Location = New System.Drawing.Point(449, 405)
        Me.Panel_Key.Name = "Panel_Key"
        Me.Panel_Key.Size = New System.Drawing.Size(481, 170)
        Me.Panel_Key.TabIndex = 77
        '
        'PictureBox_key_reset
        '
        Me.PictureBox_key_reset.Image = My.Resources.Resources.Reset
        Me.PictureBox_key_reset.Location = New System.Drawing.Point(8, 14)
        Me.PictureBox_key_reset.Name = "PictureBox_key_reset"
        Me.PictureBox_key_reset.Size = New System.Drawing.Size(74, 42)
        Me.PictureBox_key_reset.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_key_reset.TabIndex = 25
        Me.PictureBox_key_reset.TabStop = False
        '
        'PictureBox_led_autoSunsetStart
        '
        Me.PictureBox_led_autoSunsetStart.Image = My.Resources.Resources.Led_Q_gray
        Me.PictureBox_led_autoSunsetStart.Location = New System.Drawing.Point(282, 101)
        Me.PictureBox_led_autoSunsetStart.Name = "PictureBox_led_autoSunsetStart"
        Me.PictureBox_led_autoSunsetStart.Size = New System.Drawing.Size(16, 10)
        Me.PictureBox_led_autoSunsetStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_led_autoSunsetStart.TabIndex = 24
        Me.PictureBox_led_autoSunsetStart.TabStop = False
        '
        'PictureBox_led_autoScheduledStart
        '
        Me.PictureBox_led_autoScheduledStart.Image = My.Resources.Resources.Led_Q_gray
        Me.PictureBox_led_autoScheduledStart.Location = New System.Drawing.Point(190, 101)
        Me.PictureBox_led_autoScheduledStart.Name = "PictureBox_led_autoScheduledStart"
        Me.PictureBox_led_autoScheduledStart.Size = New System.Drawing.Size(16, 10)
        Me.PictureBox_led_autoScheduledStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_led_autoScheduledStart.TabIndex = 23
        Me.PictureBox_led_autoScheduledStart.TabStop = False
        '
        'PictureBox_key_Sunset
        '
        Me.PictureBox_key_Sunset.Image = My.Resources.Resources.Auto_SunriseSet
        Me.PictureBox_key_Sunset.Location = New System.Drawing.Point(281, 114)
        Me.PictureBox_key_Sunset.Name = "PictureBox_key_Sunset"
        Me.PictureBox_key_Sunset.Size = New System.Drawing.Size(74, 42)
        Me.PictureBox_key_Sunset.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_key_Sunset.TabIndex = 19
        Me.PictureBox_key_Sunset.TabStop = False
        '
        'PictureBox_key_ScheduledStart
        '
        Me.PictureBox_key_ScheduledStart.Image = My.Resources.Resources.Auto_Timer
        Me.PictureBox_key_ScheduledStart.Location = New System.Drawing.Point(190, 114)
        Me.PictureBox_key_ScheduledStart.Name = "PictureBox_key_ScheduledStart"
        Me.PictureBox_key_ScheduledStart.Size = New System.Drawing.Size(74, 42)
        Me.PictureBox_key_ScheduledStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_key_ScheduledStart.TabIndex = 18
        Me.PictureBox_key_ScheduledStart.TabStop = False
        '
        'PictureBox_key_remoteStart
        '
        Me.PictureBox_key_remoteStart.Image = My.Resources.Resources.Auto_Remote
        Me.PictureBox_key_remoteStart.Location = New System.Drawing.Point(99, 114)
        Me.PictureBox_key_remoteStart.Name = "PictureBox_key_remoteStart"
        Me.PictureBox_key_remoteStart.Size = New System.Drawing.Size(74, 42)
        Me.PictureBox_key_remoteStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_key_remoteStart.TabIndex = 17
        Me.PictureBox_key_remoteStart.TabStop = False
        '
        'PictureBox_key_lightOff
        '
        Me.PictureBox_key_lightOff.Image = My.Resources.Resources.Light_TurnOff
        Me.PictureBox_key_lightOff.Location = New System.Drawing.Point(250, 14)
        Me.PictureBox_key_lightOff.Name = "PictureBox_key_lightOff"
        Me.PictureBox_key_lightOff.Size = New System.Drawing.Size(74, 42)
        Me.PictureBox_key_lightOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_key_lightOff.TabIndex = 16
        Me.PictureBox_key_lightOff.TabStop = False
        '
        'PictureBox_key_lightOn
        '
        Me.PictureBox_key_lightOn.Image = My.Resources.Resources.Light_TurnOn
        Me.PictureBox_key_lightOn.Location = New System.Drawing.Point(129, 14)
        Me.PictureBox_key_lightOn.Name = "PictureBox_key_lightOn"
        Me.PictureBox_key_lightOn.Size = New System.Drawing.Size(74, 42)
        Me.PictureBox_key_lightOn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_key_lightOn.TabIndex = 15
        Me.PictureBox_key_lightOn.TabStop = False
        '
        'PictureBox_key_stop
        '
        Me.PictureBox_key_stop.Image = My.Resources.Resources.stop1
        Me.PictureBox_key_stop.Location = New System.Drawing.Point(8, 114)
        Me.PictureBox_key_stop.Name = "PictureBox_key_stop"
        Me.PictureBox_key_stop.Size = New System.Drawing.Size(74, 42)
        Me.PictureBox_key_stop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_key_stop.TabIndex = 3
        Me.PictureBox_key_stop.TabStop = False
        '
        'PictureBox_key_manu
        '
        Me.PictureBox_key_manu.Image = My.Resources.Resources.manual
        Me.PictureBox_key_manu.Location = New System.Drawing.Point(372, 114)
        Me.PictureBox_key_manu.Name = "PictureBox_key_manu"
        Me.PictureBox_key_manu.Size = New System.Drawing.Size(74, 42)
        Me.PictureBox_key_manu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_key_manu.TabIndex = 2
        Me.PictureBox_key_manu.TabStop = False
        '
        'PictureBox_key_start
        '
        Me.PictureBox_key_start.Image = My.Resources.Resources.start
        Me.PictureBox_key_start.Location = New System.Drawing.Point(371, 14)
        Me.PictureBox_key_start.Name = "PictureBox_key_start"
        Me.PictureBox_key_start.Size = New System.Drawing.Size(74, 42)
        Me.PictureBox_key_start.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_key_start.TabIndex = 1
        Me.PictureBox_key_start.TabStop = False
        '
        'PictureBox_led_stop
        '
        Me.PictureBox_led_stop.Image = My.Resources.Resources.Led_Q_gray
        Me.PictureBox_led_stop.Location = New System.Drawing.Point(8, 99)
        Me.PictureBox_led_stop.Name = "PictureBox_led_stop"
        Me.PictureBox_led_stop.Size = New System.Drawing.Size(16, 10)
        Me.PictureBox_led_stop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_led_stop.TabIndex = 0
        Me.PictureBox_led_stop.TabStop = False
        '
        'PictureBox_led_manu
        '
        Me.PictureBox_led_manu.Image = My.Resources.Resources.Led_Q_gray
        Me.PictureBox_led_manu.Location = New System.Drawing.Point(372, 99)
        Me.PictureBox_led_manu.Name = "PictureBox_led_manu"
        Me.PictureBox_led_manu.Size = New System.Drawing.Size(16, 10)
        Me.PictureBox_led_manu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_led_manu.TabIndex = 0
        Me.PictureBox_led_manu.TabStop = False
        '
        'PictureBox_led_autoRemoteStart
        '
        Me.PictureBox_led_autoRemoteStart.Image = My.Resources.Resources.Led_Q_gray
        Me.PictureBox_led_autoRemoteStart.Location = New System.Drawing.Point(99, 98)
        Me.PictureBox_led_autoRemoteStart.Name = "PictureBox_led_autoRemoteStart"
        Me.PictureBox_led_autoRemoteStart.Size = New System.Drawing.Size(16, 10)
        Me.PictureBox_led_autoRemoteStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_led_autoRemoteStart.TabIndex = 0
        Me.PictureBox_led_autoRemoteStart.TabStop = False
        '
        'GroupBox_status
        '
        Me.GroupBox_status.Controls.Add(Me.Label_value_mainsStatus)
        Me.GroupBox_status.Controls.Add(Me.Label_name_mainsStatus)
        Me.GroupBox_status.Controls.Add(Me.Label_value_lowBatVoltStart)
        Me.GroupBox_status.Controls.Add(Me.Label_name_lowBatVoltStart)
        Me.GroupBox_status.Controls.Add(Me.Label_value_remoteStartStatus)
        Me.GroupBox_status.Controls.Add(Me.Label_value_engineStatus)
        Me.GroupBox_status.Controls.Add(Me.Label_name_remoteStartStatus)
        Me.GroupBox_status.Controls.Add(Me.Label_name_engineStatus)
        Me.GroupBox_status.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox_status.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_status.Location = New System.Drawing.Point(7, 380)
        Me.GroupBox_status.Name = "GroupBox_status"
        Me.GroupBox_status.Size = New System.Drawing.Size(440, 111)
        Me.GroupBox_status.TabIndex = 76
        Me.GroupBox_status.TabStop = False
        Me.GroupBox_status.Text = "状态及延时"
        '
        'Label_value_mainsStatus
        '
        Me.Label_value_mainsStatus.BackColor = System.Drawing.SystemColors.Control
        Me.Label_value_mainsStatus.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_value_mainsStatus.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_mainsStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_mainsStatus.Location = New System.Drawing.Point(140, 88)
        Me.Label_value_mainsStatus.Name = "Label_value_mainsStatus"
        Me.Label_value_mainsStatus.Size = New System.Drawing.Size(263, 18)
        Me.Label_value_mainsStatus.TabIndex = 40
        Me.Label_value_mainsStatus.Text = "- - -"
        Me.Label_value_mainsStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_name_mainsStatus
        '
        Me.Label_name_mainsStatus.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_mainsStatus.ForeColor = System.Drawing.Color.Black
        Me.Label_name_mainsStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_mainsStatus.Location = New System.Drawing.Point(6, 88)
        Me.Label_name_mainsStatus.Name = "Label_name_mainsStatus"
        Me.Label_name_mainsStatus.Size = New System.Drawing.Size(120, 18)
        Me.Label_name_mainsStatus.TabIndex = 39
        Me.Label_name_mainsStatus.Text = "市电状态"
        '
        'Label_value_lowBatVoltStart
        '
        Me.Label_value_lowBatVoltStart.BackColor = System.Drawing.SystemColors.Control
        Me.Label_value_lowBatVoltStart.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_value_lowBatVoltStart.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowBatVoltStart.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_lowBatVoltStart.Location = New System.Drawing.Point(140, 67)
        Me.Label_value_lowBatVoltStart.Name = "Label_value_lowBatVoltStart"
        Me.Label_value_lowBatVoltStart.Size = New System.Drawing.Size(263, 18)
        Me.Label_value_lowBatVoltStart.TabIndex = 38
        Me.Label_value_lowBatVoltStart.Text = "- - -"
        Me.Label_value_lowBatVoltStart.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_name_lowBatVoltStart
        '
        Me.Label_name_lowBatVoltStart.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_lowBatVoltStart.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowBatVoltStart.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_lowBatVoltStart.Location = New System.Drawing.Point(5, 67)
        Me.Label_name_lowBatVoltStart.Name = "Label_name_lowBatVoltStart"
        Me.Label_name_lowBatVoltStart.Size = New System.Drawing.Size(120, 18)
        Me.Label_name_lowBatVoltStart.TabIndex = 37
        Me.Label_name_lowBatVoltStart.Text = "电池欠压开机状态"
        '
        'Label_value_remoteStartStatus
        '
        Me.Label_value_remoteStartStatus.BackColor = System.Drawing.SystemColors.Control
        Me.Label_value_remoteStartStatus.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_value_remoteStartStatus.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_remoteStartStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_remoteStartStatus.Location = New System.Drawing.Point(140, 46)
        Me.Label_value_remoteStartStatus.Name = "Label_value_remoteStartStatus"
        Me.Label_value_remoteStartStatus.Size = New System.Drawing.Size(263, 18)
        Me.Label_value_remoteStartStatus.TabIndex = 36
        Me.Label_value_remoteStartStatus.Text = "- - -"
        Me.Label_value_remoteStartStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_name_remoteStartStatus
        '
        Me.Label_name_remoteStartStatus.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_remoteStartStatus.ForeColor = System.Drawing.Color.Black
        Me.Label_name_remoteStartStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_remoteStartStatus.Location = New System.Drawing.Point(6, 46)
        Me.Label_name_remoteStartStatus.Name = "Label_name_remoteStartStatus"
        Me.Label_name_remoteStartStatus.Size = New System.Drawing.Size(120, 18)
        Me.Label_name_remoteStartStatus.TabIndex = 0
        Me.Label_name_remoteStartStatus.Text = "远程开机状态"
        '
        'Label_name_engineStatus
        '
        Me.Label_name_engineStatus.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_engineStatus.ForeColor = System.Drawing.Color.Black
        Me.Label_name_engineStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_name_engineStatus.Location = New System.Drawing.Point(6, 25)
        Me.Label_name_engineStatus.Name = "Label_name_engineStatus"
        Me.Label_name_engineStatus.Size = New System.Drawing.Size(120, 18)
        Me.Label_name_engineStatus.TabIndex = 0
        Me.Label_name_engineStatus.Text = "发电机状态"
        '
        'GroupBox_alarm
        '
        Me.GroupBox_alarm.Controls.Add(Me.ListBox_shutdownAlarm)
        Me.GroupBox_alarm.Controls.Add(Me.Label_warnAlarm)
        Me.GroupBox_alarm.Controls.Add(Me.ListBox_warnAlarm)
        Me.GroupBox_alarm.Controls.Add(Me.Label_shutdownAlarm)
        Me.GroupBox_alarm.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox_alarm.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_alarm.Location = New System.Drawing.Point(7, 497)
        Me.GroupBox_alarm.Name = "GroupBox_alarm"
        Me.GroupBox_alarm.Size = New System.Drawing.Size(440, 140)
        Me.GroupBox_alarm.TabIndex = 68
        Me.GroupBox_alarm.TabStop = False
        Me.GroupBox_alarm.Text = "报警"
        '
        'ListBox_shutdownAlarm
        '
        Me.ListBox_shutdownAlarm.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_shutdownAlarm.FormattingEnabled = True
        Me.ListBox_shutdownAlarm.ItemHeight = 16
        Me.ListBox_shutdownAlarm.Location = New System.Drawing.Point(10, 50)
        Me.ListBox_shutdownAlarm.Name = "ListBox_shutdownAlarm"
        Me.ListBox_shutdownAlarm.Size = New System.Drawing.Size(205, 84)
        Me.ListBox_shutdownAlarm.TabIndex = 12
        Me.ListBox_shutdownAlarm.Visible = False
        '
        'Label_warnAlarm
        '
        Me.Label_warnAlarm.BackColor = System.Drawing.Color.Yellow
        Me.Label_warnAlarm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_warnAlarm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_warnAlarm.ForeColor = System.Drawing.Color.Black
        Me.Label_warnAlarm.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_warnAlarm.Location = New System.Drawing.Point(225, 22)
        Me.Label_warnAlarm.Name = "Label_warnAlarm"
        Me.Label_warnAlarm.Size = New System.Drawing.Size(205, 26)
        Me.Label_warnAlarm.TabIndex = 9
        Me.Label_warnAlarm.Text = "警告"
        Me.Label_warnAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_warnAlarm.Visible = False
        '
        'ListBox_warnAlarm
        '
        Me.ListBox_warnAlarm.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_warnAlarm.FormattingEnabled = True
        Me.ListBox_warnAlarm.ItemHeight = 16
        Me.ListBox_warnAlarm.Location = New System.Drawing.Point(225, 50)
        Me.ListBox_warnAlarm.Name = "ListBox_warnAlarm"
        Me.ListBox_warnAlarm.Size = New System.Drawing.Size(205, 84)
        Me.ListBox_warnAlarm.TabIndex = 5
        Me.ListBox_warnAlarm.UseTabStops = False
        Me.ListBox_warnAlarm.Visible = False
        '
        'Label_shutdownAlarm
        '
        Me.Label_shutdownAlarm.BackColor = System.Drawing.Color.Red
        Me.Label_shutdownAlarm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_shutdownAlarm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_shutdownAlarm.ForeColor = System.Drawing.Color.White
        Me.Label_shutdownAlarm.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_shutdownAlarm.Location = New System.Drawing.Point(10, 22)
        Me.Label_shutdownAlarm.Name = "Label_shutdownAlarm"
        Me.Label_shutdownAlarm.Size = New System.Drawing.Size(205, 26)
        Me.Label_shutdownAlarm.TabIndex = 2
        Me.Label_shutdownAlarm.Text = "停机报警"
        Me.Label_shutdownAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_shutdownAlarm.Visible = False
        '
        'GroupBox_sensorInfo
        '
        Me.GroupBox_sensorInfo.Controls.Add(Me.Label_value_sensor3)
        Me.GroupBox_sensorInfo.Controls.Add(Me.Label_name_sensor1)
        Me.GroupBox_sensorInfo.Controls.Add(Me.Label_name_sensor3)
        Me.GroupBox_sensorInfo.Controls.Add(Me.Label_name_sensor2)
        Me.GroupBox_sensorInfo.Controls.Add(Me.Label_value_sensor2)
        Me.GroupBox_sensorInfo.Controls.Add(Me.Label_value_sensor1)
        Me.GroupBox_sensorInfo.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox_sensorInfo.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_sensorInfo.Location = New System.Drawing.Point(7, 111)
        Me.GroupBox_sensorInfo.Name = "GroupBox_sensorInfo"
        Me.GroupBox_sensorInfo.Size = New System.Drawing.Size(440, 94)
        Me.GroupBox_sensorInfo.TabIndex = 66
        Me.GroupBox_sensorInfo.TabStop = False
        Me.GroupBox_sensorInfo.Text = "传感器信息"
        '
        'GroupBox_engineInfo
        '
        Me.GroupBox_engineInfo.Controls.Add(Me.Label_value_battery)
        Me.GroupBox_engineInfo.Controls.Add(Me.Label_value_speed)
        Me.GroupBox_engineInfo.Controls.Add(Me.Label_name_charger)
        Me.GroupBox_engineInfo.Controls.Add(Me.Label_name_battery)
        Me.GroupBox_engineInfo.Controls.Add(Me.Label_name_speed)
        Me.GroupBox_engineInfo.Controls.Add(Me.Label_value_charger)
        Me.GroupBox_engineInfo.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox_engineInfo.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_engineInfo.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox_engineInfo.Name = "GroupBox_engineInfo"
        Me.GroupBox_engineInfo.Size = New System.Drawing.Size(440, 96)
        Me.GroupBox_engineInfo.TabIndex = 66
        Me.GroupBox_engineInfo.TabStop = False
        Me.GroupBox_engineInfo.Text = "发动机信息"
        '
        'Label_value_speed
        '
        Me.Label_value_speed.AutoSize = True
        Me.Label_value_speed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_value_speed.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_speed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_value_speed.Location = New System.Drawing.Point(108, 24)
        Me.Label_value_speed.Name = "Label_value_speed"
        Me.Label_value_speed.Size = New System.Drawing.Size(32, 19)
        Me.Label_value_speed.TabIndex = 1
        Me.Label_value_speed.Text = "- - -"
        Me.Label_value_speed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frm_GenStatus_ALC404
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(951, 658)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_GenStatus_ALC404"
        Me.Text = "Frm_GenStatus_ALC404"
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.PictureBox_Output7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Output6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Output_Crank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Output5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Output4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Output3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Output2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Output1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_accumulativeTotal.ResumeLayout(False)
        Me.GroupBox_availableMachineTime.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox_systemStatus.ResumeLayout(False)
        Me.GroupBox_systemStatus.PerformLayout()
        CType(Me.PictureBox_runLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_commonShutdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_autoMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_commonWarn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_commonAlarm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_stopMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_manulMode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_InputPortStatus.ResumeLayout(False)
        Me.GroupBox_InputPortStatus.PerformLayout()
        CType(Me.PictureBox_InputPort5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_InputPort4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_InputPort3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_InputPort2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_InputPort1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_BoxEmergencyStop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_ECU.ResumeLayout(False)
        Me.GroupBox_ECU.PerformLayout()
        Me.Panel_Key.ResumeLayout(False)
        CType(Me.PictureBox_key_reset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_led_autoSunsetStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_led_autoScheduledStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_key_Sunset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_key_ScheduledStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_key_remoteStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_key_lightOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_key_lightOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_key_stop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_key_manu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_key_start, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_led_stop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_led_manu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_led_autoRemoteStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_status.ResumeLayout(False)
        Me.GroupBox_alarm.ResumeLayout(False)
        Me.GroupBox_sensorInfo.ResumeLayout(False)
        Me.GroupBox_sensorInfo.PerformLayout()
        Me.GroupBox_engineInfo.ResumeLayout(False)
        Me.GroupBox_engineInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
