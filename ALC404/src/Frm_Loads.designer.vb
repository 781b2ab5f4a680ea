<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Loads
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Loads))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel_lowFuelLevel_lightOff = New System.Windows.Forms.Panel()
        Me.TrackBar_lowFuelLevel_delay = New System.Windows.Forms.TrackBar()
        Me.Label_name_lowFuelLevel_delay = New System.Windows.Forms.Label()
        Me.Label_unit_lowFuelLevel_delay = New System.Windows.Forms.Label()
        Me.NumericUpDown_lowFuelLevel_delay = New System.Windows.Forms.NumericUpDown()
        Me.Label_value_lowFuelLevel_delay = New System.Windows.Forms.Label()
        Me.Label_range_lowFuelLevel_delay = New System.Windows.Forms.Label()
        Me.TrackBar_lowFuelLevel_returnVal = New System.Windows.Forms.TrackBar()
        Me.Label_name_lowFuelLevel_returnVal = New System.Windows.Forms.Label()
        Me.Label_unit_lowFuelLevel_returnVal = New System.Windows.Forms.Label()
        Me.NumericUpDown_lowFuelLevel_returnVal = New System.Windows.Forms.NumericUpDown()
        Me.Label_value_lowFuelLevel_returnVal = New System.Windows.Forms.Label()
        Me.Label_range_lowFuelLevel_returnVal = New System.Windows.Forms.Label()
        Me.TrackBar_lowFuelLevel_lightOnNum = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_lowFuelLevel_lightOnNum = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_lowFuelLevel_setVal = New System.Windows.Forms.NumericUpDown()
        Me.Label_name_lowFuelLevel_lightOnNum = New System.Windows.Forms.Label()
        Me.Label_range_lowFuelLevel_setVal = New System.Windows.Forms.Label()
        Me.Label_value_lowFuelLevel_setVal = New System.Windows.Forms.Label()
        Me.Label_range_lowFuelLevel_lightOnNum = New System.Windows.Forms.Label()
        Me.Label_value_lowFuelLevel_lightOnNum = New System.Windows.Forms.Label()
        Me.Label_name_lowFuelLevel_setVal = New System.Windows.Forms.Label()
        Me.Label_unit_lowFuelLevel_setVal = New System.Windows.Forms.Label()
        Me.TrackBar_lowFuelLevel_setVal = New System.Windows.Forms.TrackBar()
        Me.CheckBox_lowFuelLevel_lightOff = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel_lightFault = New System.Windows.Forms.Panel()
        Me.NumericUpDown_LightFault_setVal = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_LightFault_delay = New System.Windows.Forms.TrackBar()
        Me.Label_name_LightFault_delay = New System.Windows.Forms.Label()
        Me.Label_unit_LightFault_delay = New System.Windows.Forms.Label()
        Me.NumericUpDown_LightFault_delay = New System.Windows.Forms.NumericUpDown()
        Me.Label_value_LightFault_delay = New System.Windows.Forms.Label()
        Me.Label_range_LightFault_delay = New System.Windows.Forms.Label()
        Me.TrackBar_LightFault_setVal = New System.Windows.Forms.TrackBar()
        Me.ComboBox_lightFaultAct = New System.Windows.Forms.ComboBox()
        Me.Label_name_lightFaultAct = New System.Windows.Forms.Label()
        Me.Label_name_LightFault_setVal = New System.Windows.Forms.Label()
        Me.Label_unit_LightFault_setVal = New System.Windows.Forms.Label()
        Me.Label_value_LightFault_setVal = New System.Windows.Forms.Label()
        Me.Label_range_LightFault_setVal = New System.Windows.Forms.Label()
        Me.CheckBox_lightFault = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel_overCurrentProtect = New System.Windows.Forms.Panel()
        Me.ComboBox_ocAct = New System.Windows.Forms.ComboBox()
        Me.TrackBar_multiply = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_multiply = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_OC = New System.Windows.Forms.NumericUpDown()
        Me.Label_name_multiply = New System.Windows.Forms.Label()
        Me.Label_range_OC = New System.Windows.Forms.Label()
        Me.Label_value_OC = New System.Windows.Forms.Label()
        Me.Label_range_multiply = New System.Windows.Forms.Label()
        Me.Label_value_multiply = New System.Windows.Forms.Label()
        Me.Label_name_OC = New System.Windows.Forms.Label()
        Me.Label_name_ocAct = New System.Windows.Forms.Label()
        Me.Label_unit_OC = New System.Windows.Forms.Label()
        Me.TrackBar_OC = New System.Windows.Forms.TrackBar()
        Me.CheckBox_OC = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TrackBar_singleLightRatedCurrent = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_CT = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_singleLightRatedCurrent = New System.Windows.Forms.NumericUpDown()
        Me.Label_name_singleLightRatedCurrent = New System.Windows.Forms.Label()
        Me.Label_range_singleLightRatedCurrent = New System.Windows.Forms.Label()
        Me.Label_unit_CT = New System.Windows.Forms.Label()
        Me.Label_value_singleLightRatedCurrent = New System.Windows.Forms.Label()
        Me.Label_name_CT = New System.Windows.Forms.Label()
        Me.Label_unit_singleLightRatedCurrent = New System.Windows.Forms.Label()
        Me.Label_unit_ratedCurrent = New System.Windows.Forms.Label()
        Me.Label_name_ratedCurrent = New System.Windows.Forms.Label()
        Me.TrackBar_CT = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_lightNum = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_ratedCurrent = New System.Windows.Forms.TrackBar()
        Me.Label_range_lightNum = New System.Windows.Forms.Label()
        Me.Label_value_CT = New System.Windows.Forms.Label()
        Me.Label_value_lightNum = New System.Windows.Forms.Label()
        Me.Label_range_CT = New System.Windows.Forms.Label()
        Me.TrackBar_lightNum = New System.Windows.Forms.TrackBar()
        Me.Label_value_ratedCurrent = New System.Windows.Forms.Label()
        Me.Label_name_lightNum = New System.Windows.Forms.Label()
        Me.Label_range_ratedCurrent = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDown_ratedCurrent = New System.Windows.Forms.NumericUpDown()
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel_lowFuelLevel_lightOff.SuspendLayout()
        CType(Me.TrackBar_lowFuelLevel_delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowFuelLevel_delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lowFuelLevel_returnVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowFuelLevel_returnVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lowFuelLevel_lightOnNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowFuelLevel_lightOnNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowFuelLevel_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lowFuelLevel_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel_lightFault.SuspendLayout()
        CType(Me.NumericUpDown_LightFault_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_LightFault_delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_LightFault_delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_LightFault_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel_overCurrentProtect.SuspendLayout()
        CType(Me.TrackBar_multiply, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_multiply, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_OC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.TrackBar_singleLightRatedCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_CT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_singleLightRatedCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_CT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lightNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ratedCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lightNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ratedCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel_lowFuelLevel_lightOff)
        Me.GroupBox4.Controls.Add(Me.CheckBox_lowFuelLevel_lightOff)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Panel_lowFuelLevel_lightOff
        '
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.TrackBar_lowFuelLevel_delay)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_name_lowFuelLevel_delay)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_unit_lowFuelLevel_delay)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.NumericUpDown_lowFuelLevel_delay)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_value_lowFuelLevel_delay)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_range_lowFuelLevel_delay)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.TrackBar_lowFuelLevel_returnVal)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_name_lowFuelLevel_returnVal)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_unit_lowFuelLevel_returnVal)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.NumericUpDown_lowFuelLevel_returnVal)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_value_lowFuelLevel_returnVal)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_range_lowFuelLevel_returnVal)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.TrackBar_lowFuelLevel_lightOnNum)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.NumericUpDown_lowFuelLevel_lightOnNum)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.NumericUpDown_lowFuelLevel_setVal)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_name_lowFuelLevel_lightOnNum)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_range_lowFuelLevel_setVal)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_value_lowFuelLevel_setVal)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_range_lowFuelLevel_lightOnNum)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_value_lowFuelLevel_lightOnNum)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_name_lowFuelLevel_setVal)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.Label_unit_lowFuelLevel_setVal)
        Me.Panel_lowFuelLevel_lightOff.Controls.Add(Me.TrackBar_lowFuelLevel_setVal)
        resources.ApplyResources(Me.Panel_lowFuelLevel_lightOff, "Panel_lowFuelLevel_lightOff")
        Me.Panel_lowFuelLevel_lightOff.Name = "Panel_lowFuelLevel_lightOff"
        '
        'TrackBar_lowFuelLevel_delay
        '
        resources.ApplyResources(Me.TrackBar_lowFuelLevel_delay, "TrackBar_lowFuelLevel_delay")
        Me.TrackBar_lowFuelLevel_delay.LargeChange = 0
        Me.TrackBar_lowFuelLevel_delay.Maximum = 3600
        Me.TrackBar_lowFuelLevel_delay.Name = "TrackBar_lowFuelLevel_delay"
        Me.TrackBar_lowFuelLevel_delay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_lowFuelLevel_delay
        '
        resources.ApplyResources(Me.Label_name_lowFuelLevel_delay, "Label_name_lowFuelLevel_delay")
        Me.Label_name_lowFuelLevel_delay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowFuelLevel_delay.Name = "Label_name_lowFuelLevel_delay"
        '
        'Label_unit_lowFuelLevel_delay
        '
        resources.ApplyResources(Me.Label_unit_lowFuelLevel_delay, "Label_unit_lowFuelLevel_delay")
        Me.Label_unit_lowFuelLevel_delay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowFuelLevel_delay.Name = "Label_unit_lowFuelLevel_delay"
        '
        'NumericUpDown_lowFuelLevel_delay
        '
        resources.ApplyResources(Me.NumericUpDown_lowFuelLevel_delay, "NumericUpDown_lowFuelLevel_delay")
        Me.NumericUpDown_lowFuelLevel_delay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_lowFuelLevel_delay.Name = "NumericUpDown_lowFuelLevel_delay"
        Me.NumericUpDown_lowFuelLevel_delay.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label_value_lowFuelLevel_delay
        '
        resources.ApplyResources(Me.Label_value_lowFuelLevel_delay, "Label_value_lowFuelLevel_delay")
        Me.Label_value_lowFuelLevel_delay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowFuelLevel_delay.Name = "Label_value_lowFuelLevel_delay"
        '
        'Label_range_lowFuelLevel_delay
        '
        resources.ApplyResources(Me.Label_range_lowFuelLevel_delay, "Label_range_lowFuelLevel_delay")
        Me.Label_range_lowFuelLevel_delay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowFuelLevel_delay.Name = "Label_range_lowFuelLevel_delay"
        '
        'TrackBar_lowFuelLevel_returnVal
        '
        resources.ApplyResources(Me.TrackBar_lowFuelLevel_returnVal, "TrackBar_lowFuelLevel_returnVal")
        Me.TrackBar_lowFuelLevel_returnVal.LargeChange = 0
        Me.TrackBar_lowFuelLevel_returnVal.Maximum = 1000
        Me.TrackBar_lowFuelLevel_returnVal.Name = "TrackBar_lowFuelLevel_returnVal"
        Me.TrackBar_lowFuelLevel_returnVal.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_lowFuelLevel_returnVal
        '
        resources.ApplyResources(Me.Label_name_lowFuelLevel_returnVal, "Label_name_lowFuelLevel_returnVal")
        Me.Label_name_lowFuelLevel_returnVal.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowFuelLevel_returnVal.Name = "Label_name_lowFuelLevel_returnVal"
        '
        'Label_unit_lowFuelLevel_returnVal
        '
        resources.ApplyResources(Me.Label_unit_lowFuelLevel_returnVal, "Label_unit_lowFuelLevel_returnVal")
        Me.Label_unit_lowFuelLevel_returnVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowFuelLevel_returnVal.Name = "Label_unit_lowFuelLevel_returnVal"
        '
        'NumericUpDown_lowFuelLevel_returnVal
        '
        resources.ApplyResources(Me.NumericUpDown_lowFuelLevel_returnVal, "NumericUpDown_lowFuelLevel_returnVal")
        Me.NumericUpDown_lowFuelLevel_returnVal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_lowFuelLevel_returnVal.Name = "NumericUpDown_lowFuelLevel_returnVal"
        Me.NumericUpDown_lowFuelLevel_returnVal.Value = New Decimal(New Integer() {75, 0, 0, 0})
        '
        'Label_value_lowFuelLevel_returnVal
        '
        resources.ApplyResources(Me.Label_value_lowFuelLevel_returnVal, "Label_value_lowFuelLevel_returnVal")
        Me.Label_value_lowFuelLevel_returnVal.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowFuelLevel_returnVal.Name = "Label_value_lowFuelLevel_returnVal"
        '
        'Label_range_lowFuelLevel_returnVal
        '
        resources.ApplyResources(Me.Label_range_lowFuelLevel_returnVal, "Label_range_lowFuelLevel_returnVal")
        Me.Label_range_lowFuelLevel_returnVal.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowFuelLevel_returnVal.Name = "Label_range_lowFuelLevel_returnVal"
        '
        'TrackBar_lowFuelLevel_lightOnNum
        '
        resources.ApplyResources(Me.TrackBar_lowFuelLevel_lightOnNum, "TrackBar_lowFuelLevel_lightOnNum")
        Me.TrackBar_lowFuelLevel_lightOnNum.LargeChange = 1
        Me.TrackBar_lowFuelLevel_lightOnNum.Maximum = 4
        Me.TrackBar_lowFuelLevel_lightOnNum.Name = "TrackBar_lowFuelLevel_lightOnNum"
        Me.TrackBar_lowFuelLevel_lightOnNum.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_lowFuelLevel_lightOnNum
        '
        resources.ApplyResources(Me.NumericUpDown_lowFuelLevel_lightOnNum, "NumericUpDown_lowFuelLevel_lightOnNum")
        Me.NumericUpDown_lowFuelLevel_lightOnNum.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_lowFuelLevel_lightOnNum.Name = "NumericUpDown_lowFuelLevel_lightOnNum"
        Me.NumericUpDown_lowFuelLevel_lightOnNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_lowFuelLevel_setVal
        '
        resources.ApplyResources(Me.NumericUpDown_lowFuelLevel_setVal, "NumericUpDown_lowFuelLevel_setVal")
        Me.NumericUpDown_lowFuelLevel_setVal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_lowFuelLevel_setVal.Name = "NumericUpDown_lowFuelLevel_setVal"
        '
        'Label_name_lowFuelLevel_lightOnNum
        '
        resources.ApplyResources(Me.Label_name_lowFuelLevel_lightOnNum, "Label_name_lowFuelLevel_lightOnNum")
        Me.Label_name_lowFuelLevel_lightOnNum.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowFuelLevel_lightOnNum.Name = "Label_name_lowFuelLevel_lightOnNum"
        '
        'Label_range_lowFuelLevel_setVal
        '
        resources.ApplyResources(Me.Label_range_lowFuelLevel_setVal, "Label_range_lowFuelLevel_setVal")
        Me.Label_range_lowFuelLevel_setVal.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowFuelLevel_setVal.Name = "Label_range_lowFuelLevel_setVal"
        '
        'Label_value_lowFuelLevel_setVal
        '
        resources.ApplyResources(Me.Label_value_lowFuelLevel_setVal, "Label_value_lowFuelLevel_setVal")
        Me.Label_value_lowFuelLevel_setVal.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowFuelLevel_setVal.Name = "Label_value_lowFuelLevel_setVal"
        '
        'Label_range_lowFuelLevel_lightOnNum
        '
        resources.ApplyResources(Me.Label_range_lowFuelLevel_lightOnNum, "Label_range_lowFuelLevel_lightOnNum")
        Me.Label_range_lowFuelLevel_lightOnNum.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowFuelLevel_lightOnNum.Name = "Label_range_lowFuelLevel_lightOnNum"
        '
        'Label_value_lowFuelLevel_lightOnNum
        '
        resources.ApplyResources(Me.Label_value_lowFuelLevel_lightOnNum, "Label_value_lowFuelLevel_lightOnNum")
        Me.Label_value_lowFuelLevel_lightOnNum.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowFuelLevel_lightOnNum.Name = "Label_value_lowFuelLevel_lightOnNum"
        '
        'Label_name_lowFuelLevel_setVal
        '
        resources.ApplyResources(Me.Label_name_lowFuelLevel_setVal, "Label_name_lowFuelLevel_setVal")
        Me.Label_name_lowFuelLevel_setVal.Name = "Label_name_lowFuelLevel_setVal"
        '
        'Label_unit_lowFuelLevel_setVal
        '
        resources.ApplyResources(Me.Label_unit_lowFuelLevel_setVal, "Label_unit_lowFuelLevel_setVal")
        Me.Label_unit_lowFuelLevel_setVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowFuelLevel_setVal.Name = "Label_unit_lowFuelLevel_setVal"
        '
        'TrackBar_lowFuelLevel_setVal
        '
        resources.ApplyResources(Me.TrackBar_lowFuelLevel_setVal, "TrackBar_lowFuelLevel_setVal")
        Me.TrackBar_lowFuelLevel_setVal.LargeChange = 0
        Me.TrackBar_lowFuelLevel_setVal.Maximum = 1000
        Me.TrackBar_lowFuelLevel_setVal.Name = "TrackBar_lowFuelLevel_setVal"
        Me.TrackBar_lowFuelLevel_setVal.TickStyle = System.Windows.Forms.TickStyle.None
        Me.NumericUpDown_lowFuelLevel_setVal.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'CheckBox_lowFuelLevel_lightOff
        '
        resources.ApplyResources(Me.CheckBox_lowFuelLevel_lightOff, "CheckBox_lowFuelLevel_lightOff")
        Me.CheckBox_lowFuelLevel_lightOff.Checked = True
        Me.CheckBox_lowFuelLevel_lightOff.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_lowFuelLevel_lightOff.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_lowFuelLevel_lightOff.Name = "CheckBox_lowFuelLevel_lightOff"
        Me.CheckBox_lowFuelLevel_lightOff.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel_lightFault)
        Me.GroupBox3.Controls.Add(Me.CheckBox_lightFault)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Panel_lightFault
        '
        Me.Panel_lightFault.Controls.Add(Me.NumericUpDown_LightFault_setVal)
        Me.Panel_lightFault.Controls.Add(Me.TrackBar_LightFault_delay)
        Me.Panel_lightFault.Controls.Add(Me.Label_name_LightFault_delay)
        Me.Panel_lightFault.Controls.Add(Me.Label_unit_LightFault_delay)
        Me.Panel_lightFault.Controls.Add(Me.NumericUpDown_LightFault_delay)
        Me.Panel_lightFault.Controls.Add(Me.Label_value_LightFault_delay)
        Me.Panel_lightFault.Controls.Add(Me.Label_range_LightFault_delay)
        Me.Panel_lightFault.Controls.Add(Me.TrackBar_LightFault_setVal)
        Me.Panel_lightFault.Controls.Add(Me.ComboBox_lightFaultAct)
        Me.Panel_lightFault.Controls.Add(Me.Label_name_lightFaultAct)
        Me.Panel_lightFault.Controls.Add(Me.Label_name_LightFault_setVal)
        Me.Panel_lightFault.Controls.Add(Me.Label_unit_LightFault_setVal)
        Me.Panel_lightFault.Controls.Add(Me.Label_value_LightFault_setVal)
        Me.Panel_lightFault.Controls.Add(Me.Label_range_LightFault_setVal)
        resources.ApplyResources(Me.Panel_lightFault, "Panel_lightFault")
        Me.Panel_lightFault.Name = "Panel_lightFault"
        '
        'NumericUpDown_LightFault_setVal
        '
        resources.ApplyResources(Me.NumericUpDown_LightFault_setVal, "NumericUpDown_LightFault_setVal")
        Me.NumericUpDown_LightFault_setVal.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_LightFault_setVal.Name = "NumericUpDown_LightFault_setVal"
        '
        'TrackBar_LightFault_delay
        '
        resources.ApplyResources(Me.TrackBar_LightFault_delay, "TrackBar_LightFault_delay")
        Me.TrackBar_LightFault_delay.LargeChange = 0
        Me.TrackBar_LightFault_delay.Maximum = 3600
        Me.TrackBar_LightFault_delay.Name = "TrackBar_LightFault_delay"
        Me.TrackBar_LightFault_delay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_name_LightFault_delay
        '
        resources.ApplyResources(Me.Label_name_LightFault_delay, "Label_name_LightFault_delay")
        Me.Label_name_LightFault_delay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_LightFault_delay.Name = "Label_name_LightFault_delay"
        '
        'Label_unit_LightFault_delay
        '
        resources.ApplyResources(Me.Label_unit_LightFault_delay, "Label_unit_LightFault_delay")
        Me.Label_unit_LightFault_delay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_LightFault_delay.Name = "Label_unit_LightFault_delay"
        '
        'NumericUpDown_LightFault_delay
        '
        resources.ApplyResources(Me.NumericUpDown_LightFault_delay, "NumericUpDown_LightFault_delay")
        Me.NumericUpDown_LightFault_delay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_LightFault_delay.Name = "NumericUpDown_LightFault_delay"
        Me.NumericUpDown_LightFault_delay.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label_value_LightFault_delay
        '
        resources.ApplyResources(Me.Label_value_LightFault_delay, "Label_value_LightFault_delay")
        Me.Label_value_LightFault_delay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_LightFault_delay.Name = "Label_value_LightFault_delay"
        '
        'Label_range_LightFault_delay
        '
        resources.ApplyResources(Me.Label_range_LightFault_delay, "Label_range_LightFault_delay")
        Me.Label_range_LightFault_delay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_LightFault_delay.Name = "Label_range_LightFault_delay"
        '
        'TrackBar_LightFault_setVal
        '
        resources.ApplyResources(Me.TrackBar_LightFault_setVal, "TrackBar_LightFault_setVal")
        Me.TrackBar_LightFault_setVal.LargeChange = 0
        Me.TrackBar_LightFault_setVal.Maximum = 200
        Me.TrackBar_LightFault_setVal.Name = "TrackBar_LightFault_setVal"
        Me.TrackBar_LightFault_setVal.TickStyle = System.Windows.Forms.TickStyle.None
        Me.NumericUpDown_LightFault_setVal.Value = New Decimal(New Integer() {75, 0, 0, 0})
        '
        'ComboBox_lightFaultAct
        '
        Me.ComboBox_lightFaultAct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_lightFaultAct, "ComboBox_lightFaultAct")
        Me.ComboBox_lightFaultAct.FormattingEnabled = True
        Me.ComboBox_lightFaultAct.Name = "ComboBox_lightFaultAct"
        '
        'Label_name_lightFaultAct
        '
        resources.ApplyResources(Me.Label_name_lightFaultAct, "Label_name_lightFaultAct")
        Me.Label_name_lightFaultAct.Name = "Label_name_lightFaultAct"
        '
        'Label_name_LightFault_setVal
        '
        resources.ApplyResources(Me.Label_name_LightFault_setVal, "Label_name_LightFault_setVal")
        Me.Label_name_LightFault_setVal.ForeColor = System.Drawing.Color.Black
        Me.Label_name_LightFault_setVal.Name = "Label_name_LightFault_setVal"
        '
        'Label_unit_LightFault_setVal
        '
        resources.ApplyResources(Me.Label_unit_LightFault_setVal, "Label_unit_LightFault_setVal")
        Me.Label_unit_LightFault_setVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_LightFault_setVal.Name = "Label_unit_LightFault_setVal"
        '
        'Label_value_LightFault_setVal
        '
        resources.ApplyResources(Me.Label_value_LightFault_setVal, "Label_value_LightFault_setVal")
        Me.Label_value_LightFault_setVal.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_LightFault_setVal.Name = "Label_value_LightFault_setVal"
        '
        'Label_range_LightFault_setVal
        '
        resources.ApplyResources(Me.Label_range_LightFault_setVal, "Label_range_LightFault_setVal")
        Me.Label_range_LightFault_setVal.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_LightFault_setVal.Name = "Label_range_LightFault_setVal"
        '
        'CheckBox_lightFault
        '
        resources.ApplyResources(Me.CheckBox_lightFault, "CheckBox_lightFault")
        Me.CheckBox_lightFault.Checked = True
        Me.CheckBox_lightFault.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_lightFault.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_lightFault.Name = "CheckBox_lightFault"
        Me.CheckBox_lightFault.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel_overCurrentProtect)
        Me.GroupBox1.Controls.Add(Me.CheckBox_OC)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Panel_overCurrentProtect
        '
        Me.Panel_overCurrentProtect.Controls.Add(Me.ComboBox_ocAct)
        Me.Panel_overCurrentProtect.Controls.Add(Me.TrackBar_multiply)
        Me.Panel_overCurrentProtect.Controls.Add(Me.NumericUpDown_multiply)
        Me.Panel_overCurrentProtect.Controls.Add(Me.NumericUpDown_OC)
        Me.Panel_overCurrentProtect.Controls.Add(Me.Label_name_multiply)
        Me.Panel_overCurrentProtect.Controls.Add(Me.Label_range_OC)
        Me.Panel_overCurrentProtect.Controls.Add(Me.Label_value_OC)
        Me.Panel_overCurrentProtect.Controls.Add(Me.Label_range_multiply)
        Me.Panel_overCurrentProtect.Controls.Add(Me.Label_value_multiply)
        Me.Panel_overCurrentProtect.Controls.Add(Me.Label_name_OC)
        Me.Panel_overCurrentProtect.Controls.Add(Me.Label_name_ocAct)
        Me.Panel_overCurrentProtect.Controls.Add(Me.Label_unit_OC)
        Me.Panel_overCurrentProtect.Controls.Add(Me.TrackBar_OC)
        resources.ApplyResources(Me.Panel_overCurrentProtect, "Panel_overCurrentProtect")
        Me.Panel_overCurrentProtect.Name = "Panel_overCurrentProtect"
        '
        'ComboBox_ocAct
        '
        Me.ComboBox_ocAct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_ocAct, "ComboBox_ocAct")
        Me.ComboBox_ocAct.FormattingEnabled = True
        Me.ComboBox_ocAct.Name = "ComboBox_ocAct"
        '
        'TrackBar_multiply
        '
        resources.ApplyResources(Me.TrackBar_multiply, "TrackBar_multiply")
        Me.TrackBar_multiply.LargeChange = 1
        Me.TrackBar_multiply.Maximum = 36
        Me.TrackBar_multiply.Minimum = 1
        Me.TrackBar_multiply.Name = "TrackBar_multiply"
        Me.TrackBar_multiply.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_multiply.Value = 1
        '
        'NumericUpDown_multiply
        '
        resources.ApplyResources(Me.NumericUpDown_multiply, "NumericUpDown_multiply")
        Me.NumericUpDown_multiply.Maximum = New Decimal(New Integer() {36, 0, 0, 0})
        Me.NumericUpDown_multiply.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_multiply.Name = "NumericUpDown_multiply"
        Me.NumericUpDown_multiply.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_OC
        '
        resources.ApplyResources(Me.NumericUpDown_OC, "NumericUpDown_OC")
        Me.NumericUpDown_OC.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_OC.Name = "NumericUpDown_OC"
        '
        'Label_name_multiply
        '
        resources.ApplyResources(Me.Label_name_multiply, "Label_name_multiply")
        Me.Label_name_multiply.ForeColor = System.Drawing.Color.Black
        Me.Label_name_multiply.Name = "Label_name_multiply"
        '
        'Label_range_OC
        '
        resources.ApplyResources(Me.Label_range_OC, "Label_range_OC")
        Me.Label_range_OC.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OC.Name = "Label_range_OC"
        '
        'Label_value_OC
        '
        resources.ApplyResources(Me.Label_value_OC, "Label_value_OC")
        Me.Label_value_OC.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OC.Name = "Label_value_OC"
        '
        'Label_range_multiply
        '
        resources.ApplyResources(Me.Label_range_multiply, "Label_range_multiply")
        Me.Label_range_multiply.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_multiply.Name = "Label_range_multiply"
        '
        'Label_value_multiply
        '
        resources.ApplyResources(Me.Label_value_multiply, "Label_value_multiply")
        Me.Label_value_multiply.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_multiply.Name = "Label_value_multiply"
        '
        'Label_name_OC
        '
        resources.ApplyResources(Me.Label_name_OC, "Label_name_OC")
        Me.Label_name_OC.Name = "Label_name_OC"
        '
        'Label_name_ocAct
        '
        resources.ApplyResources(Me.Label_name_ocAct, "Label_name_ocAct")
        Me.Label_name_ocAct.Name = "Label_name_ocAct"
        '
        'Label_unit_OC
        '
        resources.ApplyResources(Me.Label_unit_OC, "Label_unit_OC")
        Me.Label_unit_OC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_OC.Name = "Label_unit_OC"
        '
        'TrackBar_OC
        '
        resources.ApplyResources(Me.TrackBar_OC, "TrackBar_OC")
        Me.TrackBar_OC.LargeChange = 1
        Me.TrackBar_OC.Maximum = 200
        Me.TrackBar_OC.Name = "TrackBar_OC"
        Me.TrackBar_OC.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CheckBox_OC
        '
        resources.ApplyResources(Me.CheckBox_OC, "CheckBox_OC")
        Me.CheckBox_OC.Checked = True
        Me.CheckBox_OC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_OC.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_OC.Name = "CheckBox_OC"
        Me.CheckBox_OC.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TrackBar_singleLightRatedCurrent)
        Me.Panel2.Controls.Add(Me.NumericUpDown_CT)
        Me.Panel2.Controls.Add(Me.NumericUpDown_singleLightRatedCurrent)
        Me.Panel2.Controls.Add(Me.Label_name_singleLightRatedCurrent)
        Me.Panel2.Controls.Add(Me.Label_range_singleLightRatedCurrent)
        Me.Panel2.Controls.Add(Me.Label_unit_CT)
        Me.Panel2.Controls.Add(Me.Label_value_singleLightRatedCurrent)
        Me.Panel2.Controls.Add(Me.Label_name_CT)
        Me.Panel2.Controls.Add(Me.Label_unit_singleLightRatedCurrent)
        Me.Panel2.Controls.Add(Me.Label_unit_ratedCurrent)
        Me.Panel2.Controls.Add(Me.Label_name_ratedCurrent)
        Me.Panel2.Controls.Add(Me.TrackBar_CT)
        Me.Panel2.Controls.Add(Me.NumericUpDown_lightNum)
        Me.Panel2.Controls.Add(Me.TrackBar_ratedCurrent)
        Me.Panel2.Controls.Add(Me.Label_range_lightNum)
        Me.Panel2.Controls.Add(Me.Label_value_CT)
        Me.Panel2.Controls.Add(Me.Label_value_lightNum)
        Me.Panel2.Controls.Add(Me.Label_range_CT)
        Me.Panel2.Controls.Add(Me.TrackBar_lightNum)
        Me.Panel2.Controls.Add(Me.Label_value_ratedCurrent)
        Me.Panel2.Controls.Add(Me.Label_name_lightNum)
        Me.Panel2.Controls.Add(Me.Label_range_ratedCurrent)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.NumericUpDown_ratedCurrent)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'TrackBar_singleLightRatedCurrent
        '
        resources.ApplyResources(Me.TrackBar_singleLightRatedCurrent, "TrackBar_singleLightRatedCurrent")
        Me.TrackBar_singleLightRatedCurrent.LargeChange = 2
        Me.TrackBar_singleLightRatedCurrent.Maximum = 9999
        Me.TrackBar_singleLightRatedCurrent.Minimum = 1
        Me.TrackBar_singleLightRatedCurrent.Name = "TrackBar_singleLightRatedCurrent"
        Me.TrackBar_singleLightRatedCurrent.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_singleLightRatedCurrent.Value = 1
        '
        'NumericUpDown_CT
        '
        resources.ApplyResources(Me.NumericUpDown_CT, "NumericUpDown_CT")
        Me.NumericUpDown_CT.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown_CT.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown_CT.Name = "NumericUpDown_CT"
        Me.NumericUpDown_CT.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown_singleLightRatedCurrent
        '
        Me.NumericUpDown_singleLightRatedCurrent.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDown_singleLightRatedCurrent, "NumericUpDown_singleLightRatedCurrent")
        Me.NumericUpDown_singleLightRatedCurrent.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_singleLightRatedCurrent.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDown_singleLightRatedCurrent.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_singleLightRatedCurrent.Name = "NumericUpDown_singleLightRatedCurrent"
        Me.NumericUpDown_singleLightRatedCurrent.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label_name_singleLightRatedCurrent
        '
        resources.ApplyResources(Me.Label_name_singleLightRatedCurrent, "Label_name_singleLightRatedCurrent")
        Me.Label_name_singleLightRatedCurrent.ForeColor = System.Drawing.Color.Black
        Me.Label_name_singleLightRatedCurrent.Name = "Label_name_singleLightRatedCurrent"
        '
        'Label_range_singleLightRatedCurrent
        '
        resources.ApplyResources(Me.Label_range_singleLightRatedCurrent, "Label_range_singleLightRatedCurrent")
        Me.Label_range_singleLightRatedCurrent.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_singleLightRatedCurrent.Name = "Label_range_singleLightRatedCurrent"
        '
        'Label_unit_CT
        '
        resources.ApplyResources(Me.Label_unit_CT, "Label_unit_CT")
        Me.Label_unit_CT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_CT.Name = "Label_unit_CT"
        '
        'Label_value_singleLightRatedCurrent
        '
        resources.ApplyResources(Me.Label_value_singleLightRatedCurrent, "Label_value_singleLightRatedCurrent")
        Me.Label_value_singleLightRatedCurrent.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_singleLightRatedCurrent.Name = "Label_value_singleLightRatedCurrent"
        '
        'Label_name_CT
        '
        resources.ApplyResources(Me.Label_name_CT, "Label_name_CT")
        Me.Label_name_CT.ForeColor = System.Drawing.Color.Black
        Me.Label_name_CT.Name = "Label_name_CT"
        '
        'Label_unit_singleLightRatedCurrent
        '
        resources.ApplyResources(Me.Label_unit_singleLightRatedCurrent, "Label_unit_singleLightRatedCurrent")
        Me.Label_unit_singleLightRatedCurrent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_singleLightRatedCurrent.Name = "Label_unit_singleLightRatedCurrent"
        '
        'Label_unit_ratedCurrent
        '
        resources.ApplyResources(Me.Label_unit_ratedCurrent, "Label_unit_ratedCurrent")
        Me.Label_unit_ratedCurrent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_ratedCurrent.Name = "Label_unit_ratedCurrent"
        '
        'Label_name_ratedCurrent
        '
        resources.ApplyResources(Me.Label_name_ratedCurrent, "Label_name_ratedCurrent")
        Me.Label_name_ratedCurrent.ForeColor = System.Drawing.Color.Black
        Me.Label_name_ratedCurrent.Name = "Label_name_ratedCurrent"
        '
        'TrackBar_CT
        '
        resources.ApplyResources(Me.TrackBar_CT, "TrackBar_CT")
        Me.TrackBar_CT.LargeChange = 1
        Me.TrackBar_CT.Maximum = 6000
        Me.TrackBar_CT.Minimum = 5
        Me.TrackBar_CT.Name = "TrackBar_CT"
        Me.TrackBar_CT.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_CT.Value = 5
        '
        'NumericUpDown_lightNum
        '
        resources.ApplyResources(Me.NumericUpDown_lightNum, "NumericUpDown_lightNum")
        Me.NumericUpDown_lightNum.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_lightNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_lightNum.Name = "NumericUpDown_lightNum"
        Me.NumericUpDown_lightNum.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'TrackBar_ratedCurrent
        '
        resources.ApplyResources(Me.TrackBar_ratedCurrent, "TrackBar_ratedCurrent")
        Me.TrackBar_ratedCurrent.LargeChange = 1
        Me.TrackBar_ratedCurrent.Maximum = 6000
        Me.TrackBar_ratedCurrent.Minimum = 5
        Me.TrackBar_ratedCurrent.Name = "TrackBar_ratedCurrent"
        Me.TrackBar_ratedCurrent.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_ratedCurrent.Value = 5
        '
        'Label_range_lightNum
        '
        resources.ApplyResources(Me.Label_range_lightNum, "Label_range_lightNum")
        Me.Label_range_lightNum.Name = "Label_range_lightNum"
        '
        'Label_value_CT
        '
        resources.ApplyResources(Me.Label_value_CT, "Label_value_CT")
        Me.Label_value_CT.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_CT.Name = "Label_value_CT"
        '
        'Label_value_lightNum
        '
        resources.ApplyResources(Me.Label_value_lightNum, "Label_value_lightNum")
        Me.Label_value_lightNum.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lightNum.Name = "Label_value_lightNum"
        '
        'Label_range_CT
        '
        resources.ApplyResources(Me.Label_range_CT, "Label_range_CT")
        Me.Label_range_CT.Name = "Label_range_CT"
        '
        'TrackBar_lightNum
        '
        resources.ApplyResources(Me.TrackBar_lightNum, "TrackBar_lightNum")
        Me.TrackBar_lightNum.LargeChange = 1
        Me.TrackBar_lightNum.Maximum = 4
        Me.TrackBar_lightNum.Minimum = 1
        Me.TrackBar_lightNum.Name = "TrackBar_lightNum"
        Me.TrackBar_lightNum.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_lightNum.Value = 4
        '
        'Label_value_ratedCurrent
        '
        resources.ApplyResources(Me.Label_value_ratedCurrent, "Label_value_ratedCurrent")
        Me.Label_value_ratedCurrent.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_ratedCurrent.Name = "Label_value_ratedCurrent"
        '
        'Label_name_lightNum
        '
        resources.ApplyResources(Me.Label_name_lightNum, "Label_name_lightNum")
        Me.Label_name_lightNum.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lightNum.Name = "Label_name_lightNum"
        '
        'Label_range_ratedCurrent
        '
        resources.ApplyResources(Me.Label_range_ratedCurrent, "Label_range_ratedCurrent")
        Me.Label_range_ratedCurrent.Name = "Label_range_ratedCurrent"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Name = "Label10"
        '
        'NumericUpDown_ratedCurrent
        '
        resources.ApplyResources(Me.NumericUpDown_ratedCurrent, "NumericUpDown_ratedCurrent")
        Me.NumericUpDown_ratedCurrent.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown_ratedCurrent.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown_ratedCurrent.Name = "NumericUpDown_ratedCurrent"
        Me.NumericUpDown_ratedCurrent.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Frm_Loads
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Loads"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel_lowFuelLevel_lightOff.ResumeLayout(False)
        Me.Panel_lowFuelLevel_lightOff.PerformLayout()
        CType(Me.TrackBar_lowFuelLevel_delay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowFuelLevel_delay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowFuelLevel_returnVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowFuelLevel_returnVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowFuelLevel_lightOnNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowFuelLevel_lightOnNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowFuelLevel_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowFuelLevel_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel_lightFault.ResumeLayout(False)
        Me.Panel_lightFault.PerformLayout()
        CType(Me.NumericUpDown_LightFault_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_LightFault_delay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_LightFault_delay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_LightFault_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel_overCurrentProtect.ResumeLayout(False)
        Me.Panel_overCurrentProtect.PerformLayout()
        CType(Me.TrackBar_multiply, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_multiply, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_OC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TrackBar_singleLightRatedCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_CT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_singleLightRatedCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_CT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lightNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ratedCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lightNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_ratedCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_overCurrentProtect As System.Windows.Forms.Panel
    Friend WithEvents Label_range_OC As System.Windows.Forms.Label
    Friend WithEvents Label_value_OC As System.Windows.Forms.Label
    Friend WithEvents ComboBox_ocAct As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBar_OC As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_OC As System.Windows.Forms.Label
    Friend WithEvents Label_name_ocAct As System.Windows.Forms.Label
    Friend WithEvents CheckBox_OC As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_range_multiply As System.Windows.Forms.Label
    Friend WithEvents Label_value_multiply As System.Windows.Forms.Label
    Friend WithEvents Label_range_ratedCurrent As System.Windows.Forms.Label
    Friend WithEvents Label_value_ratedCurrent As System.Windows.Forms.Label
    Friend WithEvents Label_range_CT As System.Windows.Forms.Label
    Friend WithEvents Label_value_CT As System.Windows.Forms.Label
    Friend WithEvents TrackBar_multiply As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_ratedCurrent As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_CT As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_multiply As System.Windows.Forms.Label
    Friend WithEvents Label_name_ratedCurrent As System.Windows.Forms.Label
    Friend WithEvents Label_name_CT As System.Windows.Forms.Label
    Friend WithEvents Label_unit_CT As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_CT As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_multiply As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_OC As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_OC As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_ratedCurrent As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_ratedCurrent As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_lightNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_range_lightNum As System.Windows.Forms.Label
    Friend WithEvents Label_value_lightNum As System.Windows.Forms.Label
    Friend WithEvents TrackBar_lightNum As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_lightNum As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_lowFuelLevel_lightOff As System.Windows.Forms.Panel
    Friend WithEvents TrackBar_lowFuelLevel_lightOnNum As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_lowFuelLevel_lightOnNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_lowFuelLevel_setVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_name_lowFuelLevel_lightOnNum As System.Windows.Forms.Label
    Friend WithEvents Label_range_lowFuelLevel_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_value_lowFuelLevel_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_range_lowFuelLevel_lightOnNum As System.Windows.Forms.Label
    Friend WithEvents Label_value_lowFuelLevel_lightOnNum As System.Windows.Forms.Label
    Friend WithEvents Label_name_lowFuelLevel_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_unit_lowFuelLevel_setVal As System.Windows.Forms.Label
    Friend WithEvents TrackBar_lowFuelLevel_setVal As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBox_lowFuelLevel_lightOff As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_lightFault As System.Windows.Forms.Panel
    Friend WithEvents ComboBox_lightFaultAct As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBar_singleLightRatedCurrent As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_singleLightRatedCurrent As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_name_singleLightRatedCurrent As System.Windows.Forms.Label
    Friend WithEvents Label_range_singleLightRatedCurrent As System.Windows.Forms.Label
    Friend WithEvents Label_value_singleLightRatedCurrent As System.Windows.Forms.Label
    Friend WithEvents Label_name_lightFaultAct As System.Windows.Forms.Label
    Friend WithEvents Label_unit_singleLightRatedCurrent As System.Windows.Forms.Label
    Friend WithEvents CheckBox_lightFault As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar_LightFault_setVal As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_LightFault_setVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_name_LightFault_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_range_LightFault_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_value_LightFault_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_unit_LightFault_setVal As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TrackBar_LightFault_delay As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_LightFault_delay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_LightFault_delay As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_LightFault_delay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_LightFault_delay As System.Windows.Forms.Label
    Friend WithEvents Label_range_LightFault_delay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_lowFuelLevel_delay As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_lowFuelLevel_delay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_lowFuelLevel_delay As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_lowFuelLevel_delay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_lowFuelLevel_delay As System.Windows.Forms.Label
    Friend WithEvents Label_range_lowFuelLevel_delay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_lowFuelLevel_returnVal As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_lowFuelLevel_returnVal As System.Windows.Forms.Label
    Friend WithEvents Label_unit_lowFuelLevel_returnVal As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_lowFuelLevel_returnVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_lowFuelLevel_returnVal As System.Windows.Forms.Label
    Friend WithEvents Label_range_lowFuelLevel_returnVal As System.Windows.Forms.Label
End Class
