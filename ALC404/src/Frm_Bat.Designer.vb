<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Bat
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'Windows 窗体设计器所必需的
        InitializeComponent()
    End Sub
    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox_battery As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label_value_UV_BatVoltDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_UV_BatVoltDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_UV_BatVoltDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_UV_BatVoltDelay As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label_value_OV_BatVoltDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_OV_BatVoltDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_OV_BatVoltDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_OV_BatVoltDelay As System.Windows.Forms.Label
    Friend WithEvents GroupBox_battery_OV As System.Windows.Forms.GroupBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label_value_OV_BatVoltReturn As System.Windows.Forms.Label
    Friend WithEvents Label_unit_OV_BatVoltReturn As System.Windows.Forms.Label
    Friend WithEvents Label_range_OV_BatVoltReturn As System.Windows.Forms.Label
    Friend WithEvents Label_name_OV_BatVoltReturn As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label_value_OV_BatVolt As System.Windows.Forms.Label
    Friend WithEvents Label_range_OV_BatVolt As System.Windows.Forms.Label
    Friend WithEvents Label_unit_OV_BatVolt As System.Windows.Forms.Label
    Friend WithEvents Label_name_OV_BatVolt As System.Windows.Forms.Label
    Friend WithEvents GroupBox_battery_UV As System.Windows.Forms.GroupBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label_value_UV_BatVoltReturn As System.Windows.Forms.Label
    Friend WithEvents Label_unit_UV_BatVoltReturn As System.Windows.Forms.Label
    Friend WithEvents Label_range_UV_BatVoltReturn As System.Windows.Forms.Label
    Friend WithEvents Label_name_UV_BatVoltReturn As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label_value_UV_BatVolt As System.Windows.Forms.Label
    Friend WithEvents Label_range_UV_BatVolt As System.Windows.Forms.Label
    Friend WithEvents Label_unit_UV_BatVolt As System.Windows.Forms.Label
    Friend WithEvents Label_name_UV_BatVolt As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_UV_BatVoltReturn As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_UV_BatVoltReturn As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_UV_BatVolt As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_UV_BatVolt As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_OV_BatVoltReturn As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_OV_BatVoltReturn As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_OV_BatVolt As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_OV_BatVolt As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_UV_BatVoltDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_UV_BatVoltDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_OV_BatVoltDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_OV_BatVoltDelay As System.Windows.Forms.TrackBar
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_RatedBatVolt As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_RatedBatVolt As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_RatedBatVolt As System.Windows.Forms.Label
    Friend WithEvents Label_unit_RatedBatVolt As System.Windows.Forms.Label
    Friend WithEvents Label_Range_RatedBatVolt As System.Windows.Forms.Label
    Friend WithEvents Label_name_RatedBatVolt As System.Windows.Forms.Label
    Friend WithEvents CheckBox_UV_BatVolt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_OV_BatVolt As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_BatU_Start As System.Windows.Forms.GroupBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_BatU_Start As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_BatU_Start As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_BatU_Start As System.Windows.Forms.Label
    Friend WithEvents Label_range_BatU_Start As System.Windows.Forms.Label
    Friend WithEvents Label_unit_BatU_Start As System.Windows.Forms.Label
    Friend WithEvents Label_name_BatU_Start As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_BatU_Start_maxTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_BatU_Start_maxTime As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_BatU_Start_maxTime As System.Windows.Forms.Label
    Friend WithEvents Label_unit_BatU_Start_maxTime As System.Windows.Forms.Label
    Friend WithEvents Label_range_BatU_Start_maxTime As System.Windows.Forms.Label
    Friend WithEvents Label_name_BatU_Start_maxTime As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_BatU_Start_stop As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_BatU_Start_stop As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_BatU_Start_stop As System.Windows.Forms.Label
    Friend WithEvents Label_unit_BatU_Start_stop As System.Windows.Forms.Label
    Friend WithEvents Label_range_BatU_Start_stop As System.Windows.Forms.Label
    Friend WithEvents Label_name_BatU_Start_stop As System.Windows.Forms.Label
    Friend WithEvents Label_name_BatU_Start_workMode As System.Windows.Forms.Label
    Public WithEvents ComboBox_BatU_Start_workMode As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_BatU_Start_load As System.Windows.Forms.CheckBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_BatU_Start_smallCurrentCharge As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_BatU_Start_smallCurrentCharge As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_BatU_Start_smallCurrentCharge As System.Windows.Forms.Label
    Friend WithEvents Label_unit_BatU_Start_smallCurrentCharge As System.Windows.Forms.Label
    Friend WithEvents Label_range_BatU_Start_smallCurrentCharge As System.Windows.Forms.Label
    Friend WithEvents Label_name_BatU_Start_smallCurrentCharge As System.Windows.Forms.Label
    Friend WithEvents GroupBox_chargeFailure As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_ChargeFailure As System.Windows.Forms.CheckBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_ChargeFailureReturn As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_ChargeFailureReturn As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_ChargeFailureReturn As System.Windows.Forms.Label
    Friend WithEvents Label_unit_ChargeFailureReturn As System.Windows.Forms.Label
    Friend WithEvents Label_range_ChargeFailureReturn As System.Windows.Forms.Label
    Friend WithEvents Label_name_ChargeFailureReturn As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_ChargeFailure As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_ChargeFailure As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_ChargeFailure As System.Windows.Forms.Label
    Friend WithEvents Label_range_ChargeFailure As System.Windows.Forms.Label
    Friend WithEvents Label_unit_ChargeFailure As System.Windows.Forms.Label
    Friend WithEvents Label_name_ChargeFailure As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown_ChargeFailureDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_ChargeFailureDelay As System.Windows.Forms.TrackBar
    Friend WithEvents Label_value_ChargeFailureDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_ChargeFailureDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_ChargeFailureDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_ChargeFailureDelay As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label_range_BatU_Start_delay As System.Windows.Forms.Label
    Friend WithEvents Label_value_BatU_Start_delay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_BatU_Start_delay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_BatU_Start_delay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_name_BatU_Start_delay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_BatU_Start_delay As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Bat))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox_battery = New System.Windows.Forms.GroupBox()
        Me.GroupBox_chargeFailure = New System.Windows.Forms.GroupBox()
        Me.CheckBox_ChargeFailure = New System.Windows.Forms.CheckBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_ChargeFailureReturn = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_ChargeFailureReturn = New System.Windows.Forms.TrackBar()
        Me.Label_value_ChargeFailureReturn = New System.Windows.Forms.Label()
        Me.Label_unit_ChargeFailureReturn = New System.Windows.Forms.Label()
        Me.Label_range_ChargeFailureReturn = New System.Windows.Forms.Label()
        Me.Label_name_ChargeFailureReturn = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_ChargeFailure = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_ChargeFailure = New System.Windows.Forms.TrackBar()
        Me.Label_value_ChargeFailure = New System.Windows.Forms.Label()
        Me.Label_range_ChargeFailure = New System.Windows.Forms.Label()
        Me.Label_unit_ChargeFailure = New System.Windows.Forms.Label()
        Me.Label_name_ChargeFailure = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_ChargeFailureDelay = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_ChargeFailureDelay = New System.Windows.Forms.TrackBar()
        Me.Label_value_ChargeFailureDelay = New System.Windows.Forms.Label()
        Me.Label_unit_ChargeFailureDelay = New System.Windows.Forms.Label()
        Me.Label_range_ChargeFailureDelay = New System.Windows.Forms.Label()
        Me.Label_name_ChargeFailureDelay = New System.Windows.Forms.Label()
        Me.GroupBox_BatU_Start = New System.Windows.Forms.GroupBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label_range_BatU_Start_delay = New System.Windows.Forms.Label()
        Me.Label_value_BatU_Start_delay = New System.Windows.Forms.Label()
        Me.TrackBar_BatU_Start_delay = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_BatU_Start_delay = New System.Windows.Forms.NumericUpDown()
        Me.Label_name_BatU_Start_delay = New System.Windows.Forms.Label()
        Me.Label_unit_BatU_Start_delay = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_BatU_Start_maxTime = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_BatU_Start_maxTime = New System.Windows.Forms.TrackBar()
        Me.Label_value_BatU_Start_maxTime = New System.Windows.Forms.Label()
        Me.Label_unit_BatU_Start_maxTime = New System.Windows.Forms.Label()
        Me.Label_range_BatU_Start_maxTime = New System.Windows.Forms.Label()
        Me.Label_name_BatU_Start_maxTime = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_BatU_Start_smallCurrentCharge = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_BatU_Start_smallCurrentCharge = New System.Windows.Forms.TrackBar()
        Me.Label_value_BatU_Start_smallCurrentCharge = New System.Windows.Forms.Label()
        Me.Label_unit_BatU_Start_smallCurrentCharge = New System.Windows.Forms.Label()
        Me.Label_range_BatU_Start_smallCurrentCharge = New System.Windows.Forms.Label()
        Me.Label_name_BatU_Start_smallCurrentCharge = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_BatU_Start = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_BatU_Start = New System.Windows.Forms.TrackBar()
        Me.Label_value_BatU_Start = New System.Windows.Forms.Label()
        Me.Label_range_BatU_Start = New System.Windows.Forms.Label()
        Me.Label_unit_BatU_Start = New System.Windows.Forms.Label()
        Me.Label_name_BatU_Start = New System.Windows.Forms.Label()
        Me.CheckBox_BatU_Start_load = New System.Windows.Forms.CheckBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label_range_BatU_Start_stop = New System.Windows.Forms.Label()
        Me.Label_value_BatU_Start_stop = New System.Windows.Forms.Label()
        Me.TrackBar_BatU_Start_stop = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_BatU_Start_stop = New System.Windows.Forms.NumericUpDown()
        Me.Label_name_BatU_Start_stop = New System.Windows.Forms.Label()
        Me.Label_unit_BatU_Start_stop = New System.Windows.Forms.Label()
        Me.Label_name_BatU_Start_workMode = New System.Windows.Forms.Label()
        Me.ComboBox_BatU_Start_workMode = New System.Windows.Forms.ComboBox()
        Me.GroupBox_battery_OV = New System.Windows.Forms.GroupBox()
        Me.CheckBox_OV_BatVolt = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_OV_BatVoltReturn = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_OV_BatVoltReturn = New System.Windows.Forms.TrackBar()
        Me.Label_value_OV_BatVoltReturn = New System.Windows.Forms.Label()
        Me.Label_unit_OV_BatVoltReturn = New System.Windows.Forms.Label()
        Me.Label_range_OV_BatVoltReturn = New System.Windows.Forms.Label()
        Me.Label_name_OV_BatVoltReturn = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_OV_BatVolt = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_OV_BatVolt = New System.Windows.Forms.TrackBar()
        Me.Label_value_OV_BatVolt = New System.Windows.Forms.Label()
        Me.Label_range_OV_BatVolt = New System.Windows.Forms.Label()
        Me.Label_unit_OV_BatVolt = New System.Windows.Forms.Label()
        Me.Label_name_OV_BatVolt = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_OV_BatVoltDelay = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_OV_BatVoltDelay = New System.Windows.Forms.TrackBar()
        Me.Label_value_OV_BatVoltDelay = New System.Windows.Forms.Label()
        Me.Label_unit_OV_BatVoltDelay = New System.Windows.Forms.Label()
        Me.Label_range_OV_BatVoltDelay = New System.Windows.Forms.Label()
        Me.Label_name_OV_BatVoltDelay = New System.Windows.Forms.Label()
        Me.GroupBox_battery_UV = New System.Windows.Forms.GroupBox()
        Me.CheckBox_UV_BatVolt = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_UV_BatVoltReturn = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_UV_BatVoltReturn = New System.Windows.Forms.TrackBar()
        Me.Label_value_UV_BatVoltReturn = New System.Windows.Forms.Label()
        Me.Label_unit_UV_BatVoltReturn = New System.Windows.Forms.Label()
        Me.Label_range_UV_BatVoltReturn = New System.Windows.Forms.Label()
        Me.Label_name_UV_BatVoltReturn = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_UV_BatVolt = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_UV_BatVolt = New System.Windows.Forms.TrackBar()
        Me.Label_value_UV_BatVolt = New System.Windows.Forms.Label()
        Me.Label_range_UV_BatVolt = New System.Windows.Forms.Label()
        Me.Label_unit_UV_BatVolt = New System.Windows.Forms.Label()
        Me.Label_name_UV_BatVolt = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_UV_BatVoltDelay = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_UV_BatVoltDelay = New System.Windows.Forms.TrackBar()
        Me.Label_value_UV_BatVoltDelay = New System.Windows.Forms.Label()
        Me.Label_unit_UV_BatVoltDelay = New System.Windows.Forms.Label()
        Me.Label_range_UV_BatVoltDelay = New System.Windows.Forms.Label()
        Me.Label_name_UV_BatVoltDelay = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.NumericUpDown_RatedBatVolt = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_RatedBatVolt = New System.Windows.Forms.TrackBar()
        Me.Label_value_RatedBatVolt = New System.Windows.Forms.Label()
        Me.Label_unit_RatedBatVolt = New System.Windows.Forms.Label()
        Me.Label_Range_RatedBatVolt = New System.Windows.Forms.Label()
        Me.Label_name_RatedBatVolt = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.GroupBox_battery.SuspendLayout()
        Me.GroupBox_chargeFailure.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.NumericUpDown_ChargeFailureReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ChargeFailureReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.NumericUpDown_ChargeFailure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ChargeFailure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.NumericUpDown_ChargeFailureDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ChargeFailureDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_BatU_Start.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.TrackBar_BatU_Start_delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_BatU_Start_delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.NumericUpDown_BatU_Start_maxTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_BatU_Start_maxTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.NumericUpDown_BatU_Start_smallCurrentCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_BatU_Start_smallCurrentCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.NumericUpDown_BatU_Start, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_BatU_Start, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.TrackBar_BatU_Start_stop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_BatU_Start_stop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_battery_OV.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.NumericUpDown_OV_BatVoltReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OV_BatVoltReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.NumericUpDown_OV_BatVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OV_BatVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown_OV_BatVoltDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OV_BatVoltDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_battery_UV.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.NumericUpDown_UV_BatVoltReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_UV_BatVoltReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.NumericUpDown_UV_BatVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_UV_BatVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.NumericUpDown_UV_BatVoltDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_UV_BatVoltDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.NumericUpDown_RatedBatVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_RatedBatVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.GroupBox_battery)
        Me.Panel2.Name = "Panel2"
        '
        'GroupBox_battery
        '
        Me.GroupBox_battery.Controls.Add(Me.GroupBox_chargeFailure)
        Me.GroupBox_battery.Controls.Add(Me.GroupBox_BatU_Start)
        Me.GroupBox_battery.Controls.Add(Me.GroupBox_battery_OV)
        Me.GroupBox_battery.Controls.Add(Me.GroupBox_battery_UV)
        Me.GroupBox_battery.Controls.Add(Me.Panel3)
        resources.ApplyResources(Me.GroupBox_battery, "GroupBox_battery")
        Me.GroupBox_battery.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_battery.Name = "GroupBox_battery"
        Me.GroupBox_battery.TabStop = False
        '
        'GroupBox_chargeFailure
        '
        Me.GroupBox_chargeFailure.Controls.Add(Me.CheckBox_ChargeFailure)
        Me.GroupBox_chargeFailure.Controls.Add(Me.Panel13)
        Me.GroupBox_chargeFailure.Controls.Add(Me.Panel15)
        Me.GroupBox_chargeFailure.Controls.Add(Me.Panel16)
        resources.ApplyResources(Me.GroupBox_chargeFailure, "GroupBox_chargeFailure")
        Me.GroupBox_chargeFailure.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_chargeFailure.Name = "GroupBox_chargeFailure"
        Me.GroupBox_chargeFailure.TabStop = False
        '
        'CheckBox_ChargeFailure
        '
        resources.ApplyResources(Me.CheckBox_ChargeFailure, "CheckBox_ChargeFailure")
        Me.CheckBox_ChargeFailure.Name = "CheckBox_ChargeFailure"
        Me.CheckBox_ChargeFailure.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.NumericUpDown_ChargeFailureReturn)
        Me.Panel13.Controls.Add(Me.TrackBar_ChargeFailureReturn)
        Me.Panel13.Controls.Add(Me.Label_value_ChargeFailureReturn)
        Me.Panel13.Controls.Add(Me.Label_unit_ChargeFailureReturn)
        Me.Panel13.Controls.Add(Me.Label_range_ChargeFailureReturn)
        Me.Panel13.Controls.Add(Me.Label_name_ChargeFailureReturn)
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Name = "Panel13"
        '
        'NumericUpDown_ChargeFailureReturn
        '
        resources.ApplyResources(Me.NumericUpDown_ChargeFailureReturn, "NumericUpDown_ChargeFailureReturn")
        Me.NumericUpDown_ChargeFailureReturn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_ChargeFailureReturn.Name = "NumericUpDown_ChargeFailureReturn"
        '
        'TrackBar_ChargeFailureReturn
        '
        resources.ApplyResources(Me.TrackBar_ChargeFailureReturn, "TrackBar_ChargeFailureReturn")
        Me.TrackBar_ChargeFailureReturn.LargeChange = 1
        Me.TrackBar_ChargeFailureReturn.Maximum = 200
        Me.TrackBar_ChargeFailureReturn.Name = "TrackBar_ChargeFailureReturn"
        Me.TrackBar_ChargeFailureReturn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_ChargeFailureReturn
        '
        resources.ApplyResources(Me.Label_value_ChargeFailureReturn, "Label_value_ChargeFailureReturn")
        Me.Label_value_ChargeFailureReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_ChargeFailureReturn.Name = "Label_value_ChargeFailureReturn"
        '
        'Label_unit_ChargeFailureReturn
        '
        resources.ApplyResources(Me.Label_unit_ChargeFailureReturn, "Label_unit_ChargeFailureReturn")
        Me.Label_unit_ChargeFailureReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_ChargeFailureReturn.Name = "Label_unit_ChargeFailureReturn"
        '
        'Label_range_ChargeFailureReturn
        '
        resources.ApplyResources(Me.Label_range_ChargeFailureReturn, "Label_range_ChargeFailureReturn")
        Me.Label_range_ChargeFailureReturn.Name = "Label_range_ChargeFailureReturn"
        '
        'Label_name_ChargeFailureReturn
        '
        resources.ApplyResources(Me.Label_name_ChargeFailureReturn, "Label_name_ChargeFailureReturn")
        Me.Label_name_ChargeFailureReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_ChargeFailureReturn.Name = "Label_name_ChargeFailureReturn"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.NumericUpDown_ChargeFailure)
        Me.Panel15.Controls.Add(Me.TrackBar_ChargeFailure)
        Me.Panel15.Controls.Add(Me.Label_value_ChargeFailure)
        Me.Panel15.Controls.Add(Me.Label_range_ChargeFailure)
        Me.Panel15.Controls.Add(Me.Label_unit_ChargeFailure)
        Me.Panel15.Controls.Add(Me.Label_name_ChargeFailure)
        resources.ApplyResources(Me.Panel15, "Panel15")
        Me.Panel15.Name = "Panel15"
        '
        'NumericUpDown_ChargeFailure
        '
        resources.ApplyResources(Me.NumericUpDown_ChargeFailure, "NumericUpDown_ChargeFailure")
        Me.NumericUpDown_ChargeFailure.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_ChargeFailure.Name = "NumericUpDown_ChargeFailure"
        '
        'TrackBar_ChargeFailure
        '
        resources.ApplyResources(Me.TrackBar_ChargeFailure, "TrackBar_ChargeFailure")
        Me.TrackBar_ChargeFailure.LargeChange = 1
        Me.TrackBar_ChargeFailure.Maximum = 200
        Me.TrackBar_ChargeFailure.Name = "TrackBar_ChargeFailure"
        Me.TrackBar_ChargeFailure.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_ChargeFailure
        '
        resources.ApplyResources(Me.Label_value_ChargeFailure, "Label_value_ChargeFailure")
        Me.Label_value_ChargeFailure.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_ChargeFailure.Name = "Label_value_ChargeFailure"
        '
        'Label_range_ChargeFailure
        '
        resources.ApplyResources(Me.Label_range_ChargeFailure, "Label_range_ChargeFailure")
        Me.Label_range_ChargeFailure.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_ChargeFailure.Name = "Label_range_ChargeFailure"
        '
        'Label_unit_ChargeFailure
        '
        resources.ApplyResources(Me.Label_unit_ChargeFailure, "Label_unit_ChargeFailure")
        Me.Label_unit_ChargeFailure.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_ChargeFailure.Name = "Label_unit_ChargeFailure"
        '
        'Label_name_ChargeFailure
        '
        resources.ApplyResources(Me.Label_name_ChargeFailure, "Label_name_ChargeFailure")
        Me.Label_name_ChargeFailure.ForeColor = System.Drawing.Color.Black
        Me.Label_name_ChargeFailure.Name = "Label_name_ChargeFailure"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.NumericUpDown_ChargeFailureDelay)
        Me.Panel16.Controls.Add(Me.TrackBar_ChargeFailureDelay)
        Me.Panel16.Controls.Add(Me.Label_value_ChargeFailureDelay)
        Me.Panel16.Controls.Add(Me.Label_unit_ChargeFailureDelay)
        Me.Panel16.Controls.Add(Me.Label_range_ChargeFailureDelay)
        Me.Panel16.Controls.Add(Me.Label_name_ChargeFailureDelay)
        resources.ApplyResources(Me.Panel16, "Panel16")
        Me.Panel16.Name = "Panel16"
        '
        'NumericUpDown_ChargeFailureDelay
        '
        resources.ApplyResources(Me.NumericUpDown_ChargeFailureDelay, "NumericUpDown_ChargeFailureDelay")
        Me.NumericUpDown_ChargeFailureDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_ChargeFailureDelay.Name = "NumericUpDown_ChargeFailureDelay"
        '
        'TrackBar_ChargeFailureDelay
        '
        resources.ApplyResources(Me.TrackBar_ChargeFailureDelay, "TrackBar_ChargeFailureDelay")
        Me.TrackBar_ChargeFailureDelay.LargeChange = 1
        Me.TrackBar_ChargeFailureDelay.Maximum = 3600
        Me.TrackBar_ChargeFailureDelay.Name = "TrackBar_ChargeFailureDelay"
        Me.TrackBar_ChargeFailureDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_ChargeFailureDelay
        '
        resources.ApplyResources(Me.Label_value_ChargeFailureDelay, "Label_value_ChargeFailureDelay")
        Me.Label_value_ChargeFailureDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_ChargeFailureDelay.Name = "Label_value_ChargeFailureDelay"
        '
        'Label_unit_ChargeFailureDelay
        '
        resources.ApplyResources(Me.Label_unit_ChargeFailureDelay, "Label_unit_ChargeFailureDelay")
        Me.Label_unit_ChargeFailureDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_ChargeFailureDelay.Name = "Label_unit_ChargeFailureDelay"
        '
        'Label_range_ChargeFailureDelay
        '
        resources.ApplyResources(Me.Label_range_ChargeFailureDelay, "Label_range_ChargeFailureDelay")
        Me.Label_range_ChargeFailureDelay.Name = "Label_range_ChargeFailureDelay"
        '
        'Label_name_ChargeFailureDelay
        '
        resources.ApplyResources(Me.Label_name_ChargeFailureDelay, "Label_name_ChargeFailureDelay")
        Me.Label_name_ChargeFailureDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_ChargeFailureDelay.Name = "Label_name_ChargeFailureDelay"
        '
        'GroupBox_BatU_Start
        '
        Me.GroupBox_BatU_Start.Controls.Add(Me.Panel10)
        Me.GroupBox_BatU_Start.Controls.Add(Me.Label_name_BatU_Start_workMode)
        Me.GroupBox_BatU_Start.Controls.Add(Me.ComboBox_BatU_Start_workMode)
        resources.ApplyResources(Me.GroupBox_BatU_Start, "GroupBox_BatU_Start")
        Me.GroupBox_BatU_Start.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_BatU_Start.Name = "GroupBox_BatU_Start"
        Me.GroupBox_BatU_Start.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel17)
        Me.Panel10.Controls.Add(Me.Panel12)
        Me.Panel10.Controls.Add(Me.Panel4)
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.CheckBox_BatU_Start_load)
        Me.Panel10.Controls.Add(Me.Panel14)
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Name = "Panel10"
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Label_range_BatU_Start_delay)
        Me.Panel17.Controls.Add(Me.Label_value_BatU_Start_delay)
        Me.Panel17.Controls.Add(Me.TrackBar_BatU_Start_delay)
        Me.Panel17.Controls.Add(Me.NumericUpDown_BatU_Start_delay)
        Me.Panel17.Controls.Add(Me.Label_name_BatU_Start_delay)
        Me.Panel17.Controls.Add(Me.Label_unit_BatU_Start_delay)
        resources.ApplyResources(Me.Panel17, "Panel17")
        Me.Panel17.Name = "Panel17"
        '
        'Label_range_BatU_Start_delay
        '
        resources.ApplyResources(Me.Label_range_BatU_Start_delay, "Label_range_BatU_Start_delay")
        Me.Label_range_BatU_Start_delay.Name = "Label_range_BatU_Start_delay"
        '
        'Label_value_BatU_Start_delay
        '
        resources.ApplyResources(Me.Label_value_BatU_Start_delay, "Label_value_BatU_Start_delay")
        Me.Label_value_BatU_Start_delay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_BatU_Start_delay.Name = "Label_value_BatU_Start_delay"
        '
        'TrackBar_BatU_Start_delay
        '
        resources.ApplyResources(Me.TrackBar_BatU_Start_delay, "TrackBar_BatU_Start_delay")
        Me.TrackBar_BatU_Start_delay.LargeChange = 1
        Me.TrackBar_BatU_Start_delay.Maximum = 3600
        Me.TrackBar_BatU_Start_delay.Name = "TrackBar_BatU_Start_delay"
        Me.TrackBar_BatU_Start_delay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_BatU_Start_delay
        '
        resources.ApplyResources(Me.NumericUpDown_BatU_Start_delay, "NumericUpDown_BatU_Start_delay")
        Me.NumericUpDown_BatU_Start_delay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_BatU_Start_delay.Name = "NumericUpDown_BatU_Start_delay"
        '
        'Label_name_BatU_Start_delay
        '
        resources.ApplyResources(Me.Label_name_BatU_Start_delay, "Label_name_BatU_Start_delay")
        Me.Label_name_BatU_Start_delay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_BatU_Start_delay.Name = "Label_name_BatU_Start_delay"
        '
        'Label_unit_BatU_Start_delay
        '
        resources.ApplyResources(Me.Label_unit_BatU_Start_delay, "Label_unit_BatU_Start_delay")
        Me.Label_unit_BatU_Start_delay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_BatU_Start_delay.Name = "Label_unit_BatU_Start_delay"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.NumericUpDown_BatU_Start_maxTime)
        Me.Panel12.Controls.Add(Me.TrackBar_BatU_Start_maxTime)
        Me.Panel12.Controls.Add(Me.Label_value_BatU_Start_maxTime)
        Me.Panel12.Controls.Add(Me.Label_unit_BatU_Start_maxTime)
        Me.Panel12.Controls.Add(Me.Label_range_BatU_Start_maxTime)
        Me.Panel12.Controls.Add(Me.Label_name_BatU_Start_maxTime)
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Name = "Panel12"
        '
        'NumericUpDown_BatU_Start_maxTime
        '
        Me.NumericUpDown_BatU_Start_maxTime.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_BatU_Start_maxTime, "NumericUpDown_BatU_Start_maxTime")
        Me.NumericUpDown_BatU_Start_maxTime.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_BatU_Start_maxTime.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_BatU_Start_maxTime.Name = "NumericUpDown_BatU_Start_maxTime"
        Me.NumericUpDown_BatU_Start_maxTime.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'TrackBar_BatU_Start_maxTime
        '
        resources.ApplyResources(Me.TrackBar_BatU_Start_maxTime, "TrackBar_BatU_Start_maxTime")
        Me.TrackBar_BatU_Start_maxTime.LargeChange = 1
        Me.TrackBar_BatU_Start_maxTime.Maximum = 1000
        Me.TrackBar_BatU_Start_maxTime.Minimum = 1
        Me.TrackBar_BatU_Start_maxTime.Name = "TrackBar_BatU_Start_maxTime"
        Me.TrackBar_BatU_Start_maxTime.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_BatU_Start_maxTime.Value = 1
        '
        'Label_value_BatU_Start_maxTime
        '
        resources.ApplyResources(Me.Label_value_BatU_Start_maxTime, "Label_value_BatU_Start_maxTime")
        Me.Label_value_BatU_Start_maxTime.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_BatU_Start_maxTime.Name = "Label_value_BatU_Start_maxTime"
        '
        'Label_unit_BatU_Start_maxTime
        '
        resources.ApplyResources(Me.Label_unit_BatU_Start_maxTime, "Label_unit_BatU_Start_maxTime")
        Me.Label_unit_BatU_Start_maxTime.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_BatU_Start_maxTime.Name = "Label_unit_BatU_Start_maxTime"
        '
        'Label_range_BatU_Start_maxTime
        '
        resources.ApplyResources(Me.Label_range_BatU_Start_maxTime, "Label_range_BatU_Start_maxTime")
        Me.Label_range_BatU_Start_maxTime.Name = "Label_range_BatU_Start_maxTime"
        '
        'Label_name_BatU_Start_maxTime
        '
        resources.ApplyResources(Me.Label_name_BatU_Start_maxTime, "Label_name_BatU_Start_maxTime")
        Me.Label_name_BatU_Start_maxTime.ForeColor = System.Drawing.Color.Black
        Me.Label_name_BatU_Start_maxTime.Name = "Label_name_BatU_Start_maxTime"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.NumericUpDown_BatU_Start_smallCurrentCharge)
        Me.Panel4.Controls.Add(Me.TrackBar_BatU_Start_smallCurrentCharge)
        Me.Panel4.Controls.Add(Me.Label_value_BatU_Start_smallCurrentCharge)
        Me.Panel4.Controls.Add(Me.Label_unit_BatU_Start_smallCurrentCharge)
        Me.Panel4.Controls.Add(Me.Label_range_BatU_Start_smallCurrentCharge)
        Me.Panel4.Controls.Add(Me.Label_name_BatU_Start_smallCurrentCharge)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'NumericUpDown_BatU_Start_smallCurrentCharge
        '
        resources.ApplyResources(Me.NumericUpDown_BatU_Start_smallCurrentCharge, "NumericUpDown_BatU_Start_smallCurrentCharge")
        Me.NumericUpDown_BatU_Start_smallCurrentCharge.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_BatU_Start_smallCurrentCharge.Name = "NumericUpDown_BatU_Start_smallCurrentCharge"
        '
        'TrackBar_BatU_Start_smallCurrentCharge
        '
        resources.ApplyResources(Me.TrackBar_BatU_Start_smallCurrentCharge, "TrackBar_BatU_Start_smallCurrentCharge")
        Me.TrackBar_BatU_Start_smallCurrentCharge.LargeChange = 1
        Me.TrackBar_BatU_Start_smallCurrentCharge.Maximum = 1000
        Me.TrackBar_BatU_Start_smallCurrentCharge.Name = "TrackBar_BatU_Start_smallCurrentCharge"
        Me.TrackBar_BatU_Start_smallCurrentCharge.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_BatU_Start_smallCurrentCharge
        '
        resources.ApplyResources(Me.Label_value_BatU_Start_smallCurrentCharge, "Label_value_BatU_Start_smallCurrentCharge")
        Me.Label_value_BatU_Start_smallCurrentCharge.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_BatU_Start_smallCurrentCharge.Name = "Label_value_BatU_Start_smallCurrentCharge"
        '
        'Label_unit_BatU_Start_smallCurrentCharge
        '
        resources.ApplyResources(Me.Label_unit_BatU_Start_smallCurrentCharge, "Label_unit_BatU_Start_smallCurrentCharge")
        Me.Label_unit_BatU_Start_smallCurrentCharge.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_BatU_Start_smallCurrentCharge.Name = "Label_unit_BatU_Start_smallCurrentCharge"
        '
        'Label_range_BatU_Start_smallCurrentCharge
        '
        resources.ApplyResources(Me.Label_range_BatU_Start_smallCurrentCharge, "Label_range_BatU_Start_smallCurrentCharge")
        Me.Label_range_BatU_Start_smallCurrentCharge.Name = "Label_range_BatU_Start_smallCurrentCharge"
        '
        'Label_name_BatU_Start_smallCurrentCharge
        '
        resources.ApplyResources(Me.Label_name_BatU_Start_smallCurrentCharge, "Label_name_BatU_Start_smallCurrentCharge")
        Me.Label_name_BatU_Start_smallCurrentCharge.ForeColor = System.Drawing.Color.Black
        Me.Label_name_BatU_Start_smallCurrentCharge.Name = "Label_name_BatU_Start_smallCurrentCharge"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.NumericUpDown_BatU_Start)
        Me.Panel11.Controls.Add(Me.TrackBar_BatU_Start)
        Me.Panel11.Controls.Add(Me.Label_value_BatU_Start)
        Me.Panel11.Controls.Add(Me.Label_range_BatU_Start)
        Me.Panel11.Controls.Add(Me.Label_unit_BatU_Start)
        Me.Panel11.Controls.Add(Me.Label_name_BatU_Start)
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Name = "Panel11"
        '
        'NumericUpDown_BatU_Start
        '
        resources.ApplyResources(Me.NumericUpDown_BatU_Start, "NumericUpDown_BatU_Start")
        Me.NumericUpDown_BatU_Start.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_BatU_Start.Name = "NumericUpDown_BatU_Start"
        '
        'TrackBar_BatU_Start
        '
        resources.ApplyResources(Me.TrackBar_BatU_Start, "TrackBar_BatU_Start")
        Me.TrackBar_BatU_Start.LargeChange = 1
        Me.TrackBar_BatU_Start.Maximum = 200
        Me.TrackBar_BatU_Start.Name = "TrackBar_BatU_Start"
        Me.TrackBar_BatU_Start.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_BatU_Start
        '
        resources.ApplyResources(Me.Label_value_BatU_Start, "Label_value_BatU_Start")
        Me.Label_value_BatU_Start.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_BatU_Start.Name = "Label_value_BatU_Start"
        '
        'Label_range_BatU_Start
        '
        resources.ApplyResources(Me.Label_range_BatU_Start, "Label_range_BatU_Start")
        Me.Label_range_BatU_Start.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_BatU_Start.Name = "Label_range_BatU_Start"
        '
        'Label_unit_BatU_Start
        '
        resources.ApplyResources(Me.Label_unit_BatU_Start, "Label_unit_BatU_Start")
        Me.Label_unit_BatU_Start.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_BatU_Start.Name = "Label_unit_BatU_Start"
        '
        'Label_name_BatU_Start
        '
        resources.ApplyResources(Me.Label_name_BatU_Start, "Label_name_BatU_Start")
        Me.Label_name_BatU_Start.ForeColor = System.Drawing.Color.Black
        Me.Label_name_BatU_Start.Name = "Label_name_BatU_Start"
        '
        'CheckBox_BatU_Start_load
        '
        resources.ApplyResources(Me.CheckBox_BatU_Start_load, "CheckBox_BatU_Start_load")
        Me.CheckBox_BatU_Start_load.Name = "CheckBox_BatU_Start_load"
        Me.CheckBox_BatU_Start_load.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label_range_BatU_Start_stop)
        Me.Panel14.Controls.Add(Me.Label_value_BatU_Start_stop)
        Me.Panel14.Controls.Add(Me.TrackBar_BatU_Start_stop)
        Me.Panel14.Controls.Add(Me.NumericUpDown_BatU_Start_stop)
        Me.Panel14.Controls.Add(Me.Label_name_BatU_Start_stop)
        Me.Panel14.Controls.Add(Me.Label_unit_BatU_Start_stop)
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.Name = "Panel14"
        '
        'Label_range_BatU_Start_stop
        '
        resources.ApplyResources(Me.Label_range_BatU_Start_stop, "Label_range_BatU_Start_stop")
        Me.Label_range_BatU_Start_stop.Name = "Label_range_BatU_Start_stop"
        '
        'Label_value_BatU_Start_stop
        '
        resources.ApplyResources(Me.Label_value_BatU_Start_stop, "Label_value_BatU_Start_stop")
        Me.Label_value_BatU_Start_stop.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_BatU_Start_stop.Name = "Label_value_BatU_Start_stop"
        '
        'TrackBar_BatU_Start_stop
        '
        resources.ApplyResources(Me.TrackBar_BatU_Start_stop, "TrackBar_BatU_Start_stop")
        Me.TrackBar_BatU_Start_stop.LargeChange = 1
        Me.TrackBar_BatU_Start_stop.Maximum = 200
        Me.TrackBar_BatU_Start_stop.Name = "TrackBar_BatU_Start_stop"
        Me.TrackBar_BatU_Start_stop.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_BatU_Start_stop
        '
        resources.ApplyResources(Me.NumericUpDown_BatU_Start_stop, "NumericUpDown_BatU_Start_stop")
        Me.NumericUpDown_BatU_Start_stop.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_BatU_Start_stop.Name = "NumericUpDown_BatU_Start_stop"
        '
        'Label_name_BatU_Start_stop
        '
        resources.ApplyResources(Me.Label_name_BatU_Start_stop, "Label_name_BatU_Start_stop")
        Me.Label_name_BatU_Start_stop.ForeColor = System.Drawing.Color.Black
        Me.Label_name_BatU_Start_stop.Name = "Label_name_BatU_Start_stop"
        '
        'Label_unit_BatU_Start_stop
        '
        resources.ApplyResources(Me.Label_unit_BatU_Start_stop, "Label_unit_BatU_Start_stop")
        Me.Label_unit_BatU_Start_stop.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_BatU_Start_stop.Name = "Label_unit_BatU_Start_stop"
        '
        'Label_name_BatU_Start_workMode
        '
        resources.ApplyResources(Me.Label_name_BatU_Start_workMode, "Label_name_BatU_Start_workMode")
        Me.Label_name_BatU_Start_workMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_BatU_Start_workMode.Name = "Label_name_BatU_Start_workMode"
        '
        'ComboBox_BatU_Start_workMode
        '
        Me.ComboBox_BatU_Start_workMode.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_BatU_Start_workMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_BatU_Start_workMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_BatU_Start_workMode, "ComboBox_BatU_Start_workMode")
        Me.ComboBox_BatU_Start_workMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_BatU_Start_workMode.Name = "ComboBox_BatU_Start_workMode"
        Me.ComboBox_BatU_Start_workMode.Tag = "0"
        '
        'GroupBox_battery_OV
        '
        Me.GroupBox_battery_OV.Controls.Add(Me.CheckBox_OV_BatVolt)
        Me.GroupBox_battery_OV.Controls.Add(Me.Panel6)
        Me.GroupBox_battery_OV.Controls.Add(Me.Panel7)
        Me.GroupBox_battery_OV.Controls.Add(Me.Panel1)
        resources.ApplyResources(Me.GroupBox_battery_OV, "GroupBox_battery_OV")
        Me.GroupBox_battery_OV.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_battery_OV.Name = "GroupBox_battery_OV"
        Me.GroupBox_battery_OV.TabStop = False
        '
        'CheckBox_OV_BatVolt
        '
        resources.ApplyResources(Me.CheckBox_OV_BatVolt, "CheckBox_OV_BatVolt")
        Me.CheckBox_OV_BatVolt.Name = "CheckBox_OV_BatVolt"
        Me.CheckBox_OV_BatVolt.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.NumericUpDown_OV_BatVoltReturn)
        Me.Panel6.Controls.Add(Me.TrackBar_OV_BatVoltReturn)
        Me.Panel6.Controls.Add(Me.Label_value_OV_BatVoltReturn)
        Me.Panel6.Controls.Add(Me.Label_unit_OV_BatVoltReturn)
        Me.Panel6.Controls.Add(Me.Label_range_OV_BatVoltReturn)
        Me.Panel6.Controls.Add(Me.Label_name_OV_BatVoltReturn)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'NumericUpDown_OV_BatVoltReturn
        '
        resources.ApplyResources(Me.NumericUpDown_OV_BatVoltReturn, "NumericUpDown_OV_BatVoltReturn")
        Me.NumericUpDown_OV_BatVoltReturn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_OV_BatVoltReturn.Name = "NumericUpDown_OV_BatVoltReturn"
        '
        'TrackBar_OV_BatVoltReturn
        '
        resources.ApplyResources(Me.TrackBar_OV_BatVoltReturn, "TrackBar_OV_BatVoltReturn")
        Me.TrackBar_OV_BatVoltReturn.LargeChange = 1
        Me.TrackBar_OV_BatVoltReturn.Maximum = 200
        Me.TrackBar_OV_BatVoltReturn.Name = "TrackBar_OV_BatVoltReturn"
        Me.TrackBar_OV_BatVoltReturn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_OV_BatVoltReturn
        '
        resources.ApplyResources(Me.Label_value_OV_BatVoltReturn, "Label_value_OV_BatVoltReturn")
        Me.Label_value_OV_BatVoltReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OV_BatVoltReturn.Name = "Label_value_OV_BatVoltReturn"
        '
        'Label_unit_OV_BatVoltReturn
        '
        resources.ApplyResources(Me.Label_unit_OV_BatVoltReturn, "Label_unit_OV_BatVoltReturn")
        Me.Label_unit_OV_BatVoltReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OV_BatVoltReturn.Name = "Label_unit_OV_BatVoltReturn"
        '
        'Label_range_OV_BatVoltReturn
        '
        resources.ApplyResources(Me.Label_range_OV_BatVoltReturn, "Label_range_OV_BatVoltReturn")
        Me.Label_range_OV_BatVoltReturn.Name = "Label_range_OV_BatVoltReturn"
        '
        'Label_name_OV_BatVoltReturn
        '
        resources.ApplyResources(Me.Label_name_OV_BatVoltReturn, "Label_name_OV_BatVoltReturn")
        Me.Label_name_OV_BatVoltReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_OV_BatVoltReturn.Name = "Label_name_OV_BatVoltReturn"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.NumericUpDown_OV_BatVolt)
        Me.Panel7.Controls.Add(Me.TrackBar_OV_BatVolt)
        Me.Panel7.Controls.Add(Me.Label_value_OV_BatVolt)
        Me.Panel7.Controls.Add(Me.Label_range_OV_BatVolt)
        Me.Panel7.Controls.Add(Me.Label_unit_OV_BatVolt)
        Me.Panel7.Controls.Add(Me.Label_name_OV_BatVolt)
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
        '
        'NumericUpDown_OV_BatVolt
        '
        resources.ApplyResources(Me.NumericUpDown_OV_BatVolt, "NumericUpDown_OV_BatVolt")
        Me.NumericUpDown_OV_BatVolt.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_OV_BatVolt.Name = "NumericUpDown_OV_BatVolt"
        '
        'TrackBar_OV_BatVolt
        '
        resources.ApplyResources(Me.TrackBar_OV_BatVolt, "TrackBar_OV_BatVolt")
        Me.TrackBar_OV_BatVolt.LargeChange = 1
        Me.TrackBar_OV_BatVolt.Maximum = 200
        Me.TrackBar_OV_BatVolt.Name = "TrackBar_OV_BatVolt"
        Me.TrackBar_OV_BatVolt.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_OV_BatVolt
        '
        resources.ApplyResources(Me.Label_value_OV_BatVolt, "Label_value_OV_BatVolt")
        Me.Label_value_OV_BatVolt.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OV_BatVolt.Name = "Label_value_OV_BatVolt"
        '
        'Label_range_OV_BatVolt
        '
        resources.ApplyResources(Me.Label_range_OV_BatVolt, "Label_range_OV_BatVolt")
        Me.Label_range_OV_BatVolt.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OV_BatVolt.Name = "Label_range_OV_BatVolt"
        '
        'Label_unit_OV_BatVolt
        '
        resources.ApplyResources(Me.Label_unit_OV_BatVolt, "Label_unit_OV_BatVolt")
        Me.Label_unit_OV_BatVolt.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OV_BatVolt.Name = "Label_unit_OV_BatVolt"
        '
        'Label_name_OV_BatVolt
        '
        resources.ApplyResources(Me.Label_name_OV_BatVolt, "Label_name_OV_BatVolt")
        Me.Label_name_OV_BatVolt.ForeColor = System.Drawing.Color.Black
        Me.Label_name_OV_BatVolt.Name = "Label_name_OV_BatVolt"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.NumericUpDown_OV_BatVoltDelay)
        Me.Panel1.Controls.Add(Me.TrackBar_OV_BatVoltDelay)
        Me.Panel1.Controls.Add(Me.Label_value_OV_BatVoltDelay)
        Me.Panel1.Controls.Add(Me.Label_unit_OV_BatVoltDelay)
        Me.Panel1.Controls.Add(Me.Label_range_OV_BatVoltDelay)
        Me.Panel1.Controls.Add(Me.Label_name_OV_BatVoltDelay)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'NumericUpDown_OV_BatVoltDelay
        '
        resources.ApplyResources(Me.NumericUpDown_OV_BatVoltDelay, "NumericUpDown_OV_BatVoltDelay")
        Me.NumericUpDown_OV_BatVoltDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_OV_BatVoltDelay.Name = "NumericUpDown_OV_BatVoltDelay"
        '
        'TrackBar_OV_BatVoltDelay
        '
        resources.ApplyResources(Me.TrackBar_OV_BatVoltDelay, "TrackBar_OV_BatVoltDelay")
        Me.TrackBar_OV_BatVoltDelay.LargeChange = 1
        Me.TrackBar_OV_BatVoltDelay.Maximum = 3600
        Me.TrackBar_OV_BatVoltDelay.Name = "TrackBar_OV_BatVoltDelay"
        Me.TrackBar_OV_BatVoltDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_OV_BatVoltDelay
        '
        resources.ApplyResources(Me.Label_value_OV_BatVoltDelay, "Label_value_OV_BatVoltDelay")
        Me.Label_value_OV_BatVoltDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OV_BatVoltDelay.Name = "Label_value_OV_BatVoltDelay"
        '
        'Label_unit_OV_BatVoltDelay
        '
        resources.ApplyResources(Me.Label_unit_OV_BatVoltDelay, "Label_unit_OV_BatVoltDelay")
        Me.Label_unit_OV_BatVoltDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_OV_BatVoltDelay.Name = "Label_unit_OV_BatVoltDelay"
        '
        'Label_range_OV_BatVoltDelay
        '
        resources.ApplyResources(Me.Label_range_OV_BatVoltDelay, "Label_range_OV_BatVoltDelay")
        Me.Label_range_OV_BatVoltDelay.Name = "Label_range_OV_BatVoltDelay"
        '
        'Label_name_OV_BatVoltDelay
        '
        resources.ApplyResources(Me.Label_name_OV_BatVoltDelay, "Label_name_OV_BatVoltDelay")
        Me.Label_name_OV_BatVoltDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_OV_BatVoltDelay.Name = "Label_name_OV_BatVoltDelay"
        '
        'GroupBox_battery_UV
        '
        Me.GroupBox_battery_UV.Controls.Add(Me.CheckBox_UV_BatVolt)
        Me.GroupBox_battery_UV.Controls.Add(Me.Panel8)
        Me.GroupBox_battery_UV.Controls.Add(Me.Panel9)
        Me.GroupBox_battery_UV.Controls.Add(Me.Panel5)
        resources.ApplyResources(Me.GroupBox_battery_UV, "GroupBox_battery_UV")
        Me.GroupBox_battery_UV.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_battery_UV.Name = "GroupBox_battery_UV"
        Me.GroupBox_battery_UV.TabStop = False
        '
        'CheckBox_UV_BatVolt
        '
        resources.ApplyResources(Me.CheckBox_UV_BatVolt, "CheckBox_UV_BatVolt")
        Me.CheckBox_UV_BatVolt.Name = "CheckBox_UV_BatVolt"
        Me.CheckBox_UV_BatVolt.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.NumericUpDown_UV_BatVoltReturn)
        Me.Panel8.Controls.Add(Me.TrackBar_UV_BatVoltReturn)
        Me.Panel8.Controls.Add(Me.Label_value_UV_BatVoltReturn)
        Me.Panel8.Controls.Add(Me.Label_unit_UV_BatVoltReturn)
        Me.Panel8.Controls.Add(Me.Label_range_UV_BatVoltReturn)
        Me.Panel8.Controls.Add(Me.Label_name_UV_BatVoltReturn)
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Name = "Panel8"
        '
        'NumericUpDown_UV_BatVoltReturn
        '
        resources.ApplyResources(Me.NumericUpDown_UV_BatVoltReturn, "NumericUpDown_UV_BatVoltReturn")
        Me.NumericUpDown_UV_BatVoltReturn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_UV_BatVoltReturn.Name = "NumericUpDown_UV_BatVoltReturn"
        '
        'TrackBar_UV_BatVoltReturn
        '
        resources.ApplyResources(Me.TrackBar_UV_BatVoltReturn, "TrackBar_UV_BatVoltReturn")
        Me.TrackBar_UV_BatVoltReturn.LargeChange = 1
        Me.TrackBar_UV_BatVoltReturn.Maximum = 200
        Me.TrackBar_UV_BatVoltReturn.Name = "TrackBar_UV_BatVoltReturn"
        Me.TrackBar_UV_BatVoltReturn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_UV_BatVoltReturn
        '
        resources.ApplyResources(Me.Label_value_UV_BatVoltReturn, "Label_value_UV_BatVoltReturn")
        Me.Label_value_UV_BatVoltReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_UV_BatVoltReturn.Name = "Label_value_UV_BatVoltReturn"
        '
        'Label_unit_UV_BatVoltReturn
        '
        resources.ApplyResources(Me.Label_unit_UV_BatVoltReturn, "Label_unit_UV_BatVoltReturn")
        Me.Label_unit_UV_BatVoltReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_UV_BatVoltReturn.Name = "Label_unit_UV_BatVoltReturn"
        '
        'Label_range_UV_BatVoltReturn
        '
        resources.ApplyResources(Me.Label_range_UV_BatVoltReturn, "Label_range_UV_BatVoltReturn")
        Me.Label_range_UV_BatVoltReturn.Name = "Label_range_UV_BatVoltReturn"
        '
        'Label_name_UV_BatVoltReturn
        '
        resources.ApplyResources(Me.Label_name_UV_BatVoltReturn, "Label_name_UV_BatVoltReturn")
        Me.Label_name_UV_BatVoltReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_UV_BatVoltReturn.Name = "Label_name_UV_BatVoltReturn"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.NumericUpDown_UV_BatVolt)
        Me.Panel9.Controls.Add(Me.TrackBar_UV_BatVolt)
        Me.Panel9.Controls.Add(Me.Label_value_UV_BatVolt)
        Me.Panel9.Controls.Add(Me.Label_range_UV_BatVolt)
        Me.Panel9.Controls.Add(Me.Label_unit_UV_BatVolt)
        Me.Panel9.Controls.Add(Me.Label_name_UV_BatVolt)
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Name = "Panel9"
        '
        'NumericUpDown_UV_BatVolt
        '
        resources.ApplyResources(Me.NumericUpDown_UV_BatVolt, "NumericUpDown_UV_BatVolt")
        Me.NumericUpDown_UV_BatVolt.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_UV_BatVolt.Name = "NumericUpDown_UV_BatVolt"
        '
        'TrackBar_UV_BatVolt
        '
        resources.ApplyResources(Me.TrackBar_UV_BatVolt, "TrackBar_UV_BatVolt")
        Me.TrackBar_UV_BatVolt.LargeChange = 1
        Me.TrackBar_UV_BatVolt.Maximum = 200
        Me.TrackBar_UV_BatVolt.Name = "TrackBar_UV_BatVolt"
        Me.TrackBar_UV_BatVolt.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_UV_BatVolt
        '
        resources.ApplyResources(Me.Label_value_UV_BatVolt, "Label_value_UV_BatVolt")
        Me.Label_value_UV_BatVolt.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_UV_BatVolt.Name = "Label_value_UV_BatVolt"
        '
        'Label_range_UV_BatVolt
        '
        resources.ApplyResources(Me.Label_range_UV_BatVolt, "Label_range_UV_BatVolt")
        Me.Label_range_UV_BatVolt.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_UV_BatVolt.Name = "Label_range_UV_BatVolt"
        '
        'Label_unit_UV_BatVolt
        '
        resources.ApplyResources(Me.Label_unit_UV_BatVolt, "Label_unit_UV_BatVolt")
        Me.Label_unit_UV_BatVolt.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_UV_BatVolt.Name = "Label_unit_UV_BatVolt"
        '
        'Label_name_UV_BatVolt
        '
        resources.ApplyResources(Me.Label_name_UV_BatVolt, "Label_name_UV_BatVolt")
        Me.Label_name_UV_BatVolt.ForeColor = System.Drawing.Color.Black
        Me.Label_name_UV_BatVolt.Name = "Label_name_UV_BatVolt"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.NumericUpDown_UV_BatVoltDelay)
        Me.Panel5.Controls.Add(Me.TrackBar_UV_BatVoltDelay)
        Me.Panel5.Controls.Add(Me.Label_value_UV_BatVoltDelay)
        Me.Panel5.Controls.Add(Me.Label_unit_UV_BatVoltDelay)
        Me.Panel5.Controls.Add(Me.Label_range_UV_BatVoltDelay)
        Me.Panel5.Controls.Add(Me.Label_name_UV_BatVoltDelay)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'NumericUpDown_UV_BatVoltDelay
        '
        resources.ApplyResources(Me.NumericUpDown_UV_BatVoltDelay, "NumericUpDown_UV_BatVoltDelay")
        Me.NumericUpDown_UV_BatVoltDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_UV_BatVoltDelay.Name = "NumericUpDown_UV_BatVoltDelay"
        '
        'TrackBar_UV_BatVoltDelay
        '
        resources.ApplyResources(Me.TrackBar_UV_BatVoltDelay, "TrackBar_UV_BatVoltDelay")
        Me.TrackBar_UV_BatVoltDelay.LargeChange = 1
        Me.TrackBar_UV_BatVoltDelay.Maximum = 3600
        Me.TrackBar_UV_BatVoltDelay.Name = "TrackBar_UV_BatVoltDelay"
        Me.TrackBar_UV_BatVoltDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_UV_BatVoltDelay
        '
        resources.ApplyResources(Me.Label_value_UV_BatVoltDelay, "Label_value_UV_BatVoltDelay")
        Me.Label_value_UV_BatVoltDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_UV_BatVoltDelay.Name = "Label_value_UV_BatVoltDelay"
        '
        'Label_unit_UV_BatVoltDelay
        '
        resources.ApplyResources(Me.Label_unit_UV_BatVoltDelay, "Label_unit_UV_BatVoltDelay")
        Me.Label_unit_UV_BatVoltDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_UV_BatVoltDelay.Name = "Label_unit_UV_BatVoltDelay"
        '
        'Label_range_UV_BatVoltDelay
        '
        resources.ApplyResources(Me.Label_range_UV_BatVoltDelay, "Label_range_UV_BatVoltDelay")
        Me.Label_range_UV_BatVoltDelay.Name = "Label_range_UV_BatVoltDelay"
        '
        'Label_name_UV_BatVoltDelay
        '
        resources.ApplyResources(Me.Label_name_UV_BatVoltDelay, "Label_name_UV_BatVoltDelay")
        Me.Label_name_UV_BatVoltDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_UV_BatVoltDelay.Name = "Label_name_UV_BatVoltDelay"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.NumericUpDown_RatedBatVolt)
        Me.Panel3.Controls.Add(Me.TrackBar_RatedBatVolt)
        Me.Panel3.Controls.Add(Me.Label_value_RatedBatVolt)
        Me.Panel3.Controls.Add(Me.Label_unit_RatedBatVolt)
        Me.Panel3.Controls.Add(Me.Label_Range_RatedBatVolt)
        Me.Panel3.Controls.Add(Me.Label_name_RatedBatVolt)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'NumericUpDown_RatedBatVolt
        '
        Me.NumericUpDown_RatedBatVolt.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_RatedBatVolt, "NumericUpDown_RatedBatVolt")
        Me.NumericUpDown_RatedBatVolt.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_RatedBatVolt.Maximum = New Decimal(New Integer() {600, 0, 0, 65536})
        Me.NumericUpDown_RatedBatVolt.Name = "NumericUpDown_RatedBatVolt"
        '
        'TrackBar_RatedBatVolt
        '
        resources.ApplyResources(Me.TrackBar_RatedBatVolt, "TrackBar_RatedBatVolt")
        Me.TrackBar_RatedBatVolt.LargeChange = 1
        Me.TrackBar_RatedBatVolt.Maximum = 600
        Me.TrackBar_RatedBatVolt.Name = "TrackBar_RatedBatVolt"
        Me.TrackBar_RatedBatVolt.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_value_RatedBatVolt
        '
        resources.ApplyResources(Me.Label_value_RatedBatVolt, "Label_value_RatedBatVolt")
        Me.Label_value_RatedBatVolt.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_RatedBatVolt.Name = "Label_value_RatedBatVolt"
        '
        'Label_unit_RatedBatVolt
        '
        resources.ApplyResources(Me.Label_unit_RatedBatVolt, "Label_unit_RatedBatVolt")
        Me.Label_unit_RatedBatVolt.ForeColor = System.Drawing.Color.Black
        Me.Label_unit_RatedBatVolt.Name = "Label_unit_RatedBatVolt"
        '
        'Label_Range_RatedBatVolt
        '
        resources.ApplyResources(Me.Label_Range_RatedBatVolt, "Label_Range_RatedBatVolt")
        Me.Label_Range_RatedBatVolt.Name = "Label_Range_RatedBatVolt"
        '
        'Label_name_RatedBatVolt
        '
        resources.ApplyResources(Me.Label_name_RatedBatVolt, "Label_name_RatedBatVolt")
        Me.Label_name_RatedBatVolt.ForeColor = System.Drawing.Color.Black
        Me.Label_name_RatedBatVolt.Name = "Label_name_RatedBatVolt"
        '
        'Frm_Bat
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel2)
        Me.Name = "Frm_Bat"
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox_battery.ResumeLayout(False)
        Me.GroupBox_chargeFailure.ResumeLayout(False)
        Me.GroupBox_chargeFailure.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.NumericUpDown_ChargeFailureReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ChargeFailureReturn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.NumericUpDown_ChargeFailure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ChargeFailure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.NumericUpDown_ChargeFailureDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ChargeFailureDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_BatU_Start.ResumeLayout(False)
        Me.GroupBox_BatU_Start.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.TrackBar_BatU_Start_delay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_BatU_Start_delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.NumericUpDown_BatU_Start_maxTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_BatU_Start_maxTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.NumericUpDown_BatU_Start_smallCurrentCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_BatU_Start_smallCurrentCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.NumericUpDown_BatU_Start, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_BatU_Start, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.TrackBar_BatU_Start_stop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_BatU_Start_stop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_battery_OV.ResumeLayout(False)
        Me.GroupBox_battery_OV.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.NumericUpDown_OV_BatVoltReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OV_BatVoltReturn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.NumericUpDown_OV_BatVolt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OV_BatVolt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown_OV_BatVoltDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OV_BatVoltDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_battery_UV.ResumeLayout(False)
        Me.GroupBox_battery_UV.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.NumericUpDown_UV_BatVoltReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_UV_BatVoltReturn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.NumericUpDown_UV_BatVolt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_UV_BatVolt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.NumericUpDown_UV_BatVoltDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_UV_BatVoltDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NumericUpDown_RatedBatVolt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_RatedBatVolt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
