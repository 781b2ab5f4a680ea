<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Mains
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
        Me.Panel_MainsOpt = New System.Windows.Forms.Panel
        Me.GroupBox_mainsOpt = New System.Windows.Forms.GroupBox
        Me.Label_name_mainsType = New System.Windows.Forms.Label
        Me.ComboBox_mainsType = New System.Windows.Forms.ComboBox
        Me.Panel_ratedVolt = New System.Windows.Forms.Panel
        Me.Label_name_ratedVolt = New System.Windows.Forms.Label
        Me.TrackBar_ratedVolt = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_ratedVolt = New System.Windows.Forms.NumericUpDown
        Me.Label_value_ratedVolt = New System.Windows.Forms.Label
        Me.Label_range_ratedVolt = New System.Windows.Forms.Label
        Me.Panel_ratedFreq = New System.Windows.Forms.Panel
        Me.Label_name_ratedFreq = New System.Windows.Forms.Label
        Me.TrackBar_ratedFreq = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_ratedFreq = New System.Windows.Forms.NumericUpDown
        Me.Label_value_ratedFreq = New System.Windows.Forms.Label
        Me.Label_range_ratedFreq = New System.Windows.Forms.Label
        Me.Panel_normalDelay = New System.Windows.Forms.Panel
        Me.Label_name_normalDelay = New System.Windows.Forms.Label
        Me.TrackBar_normalDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_normalDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_value_normalDelay = New System.Windows.Forms.Label
        Me.Label_range_normalDelay = New System.Windows.Forms.Label
        Me.Panel_abnormalDelay = New System.Windows.Forms.Panel
        Me.Label_name_abnormalDelay = New System.Windows.Forms.Label
        Me.TrackBar_abnormalDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_abnormalDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_value_abnormalDelay = New System.Windows.Forms.Label
        Me.Label_range_abnormalDelay = New System.Windows.Forms.Label
        Me.CheckBox_PT = New System.Windows.Forms.CheckBox
        Me.Panel_PT = New System.Windows.Forms.Panel
        Me.Label_name_PT_primary = New System.Windows.Forms.Label
        Me.TrackBar_PT_primary = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_PT_primary = New System.Windows.Forms.NumericUpDown
        Me.Label_value_PT_primary = New System.Windows.Forms.Label
        Me.Label_range_PT_primary = New System.Windows.Forms.Label
        Me.Panel_PT_secondary = New System.Windows.Forms.Panel
        Me.Label_name_PT_secondary = New System.Windows.Forms.Label
        Me.TrackBar_PT_secondary = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_PT_secondary = New System.Windows.Forms.NumericUpDown
        Me.Label_value_PT_secondary = New System.Windows.Forms.Label
        Me.Label_range_PT_secondary = New System.Windows.Forms.Label
        Me.Panel_UnderOverLimit_Protect = New System.Windows.Forms.Panel
        Me.GroupBox_OL_Warn = New System.Windows.Forms.GroupBox
        Me.CheckBox_OL_Warn = New System.Windows.Forms.CheckBox
        Me.Panel_OL_Warn = New System.Windows.Forms.Panel
        Me.Label_name_OL_Warn = New System.Windows.Forms.Label
        Me.TrackBar_OL_Warn = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_OL_Warn = New System.Windows.Forms.NumericUpDown
        Me.Label_value_OL_Warn = New System.Windows.Forms.Label
        Me.Label_range_OL_Warn = New System.Windows.Forms.Label
        Me.Panel_OL_WarnReturn = New System.Windows.Forms.Panel
        Me.Label_name_OL_WarnReturn = New System.Windows.Forms.Label
        Me.TrackBar_OL_WarnReturn = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_OL_WarnReturn = New System.Windows.Forms.NumericUpDown
        Me.Label_value_OL_WarnReturn = New System.Windows.Forms.Label
        Me.Label_range_OL_WarnReturn = New System.Windows.Forms.Label
        Me.Panel_OL_WarnDelay = New System.Windows.Forms.Panel
        Me.Label_name_OL_WarnDelay = New System.Windows.Forms.Label
        Me.TrackBar_OL_WarnDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_OL_WarnDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_value_OL_WarnDelay = New System.Windows.Forms.Label
        Me.Label_range_OL_WarnDelay = New System.Windows.Forms.Label
        Me.GroupBox_UL_Warn = New System.Windows.Forms.GroupBox
        Me.CheckBox_UL_Warn = New System.Windows.Forms.CheckBox
        Me.Panel_UL_Warn = New System.Windows.Forms.Panel
        Me.Label_name_UL_Warn = New System.Windows.Forms.Label
        Me.TrackBar_UL_Warn = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_UL_Warn = New System.Windows.Forms.NumericUpDown
        Me.Label_value_UL_Warn = New System.Windows.Forms.Label
        Me.Label_range_UL_Warn = New System.Windows.Forms.Label
        Me.Panel_UL_WarnReturn = New System.Windows.Forms.Panel
        Me.Label_name_UL_WarnReturn = New System.Windows.Forms.Label
        Me.TrackBar_UL_WarnReturn = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_UL_WarnReturn = New System.Windows.Forms.NumericUpDown
        Me.Label_value_UL_WarnReturn = New System.Windows.Forms.Label
        Me.Label_range_UL_WarnReturn = New System.Windows.Forms.Label
        Me.Panel_UL_WarnDelay = New System.Windows.Forms.Panel
        Me.Label_name_UL_WarnDelay = New System.Windows.Forms.Label
        Me.TrackBar_UL_WarnDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_UL_WarnDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_value_UL_WarnDelay = New System.Windows.Forms.Label
        Me.Label_range_UL_WarnDelay = New System.Windows.Forms.Label
        Me.Panel_MainsOpt.SuspendLayout()
        Me.GroupBox_mainsOpt.SuspendLayout()
        Me.Panel_ratedVolt.SuspendLayout()
        Me.Panel_ratedFreq.SuspendLayout()
        Me.Panel_normalDelay.SuspendLayout()
        Me.Panel_abnormalDelay.SuspendLayout()
        Me.Panel_PT.SuspendLayout()
        Me.Panel_PT_secondary.SuspendLayout()
        Me.Panel_UnderOverLimit_Protect.SuspendLayout()
        Me.GroupBox_OL_Warn.SuspendLayout()
        Me.Panel_OL_Warn.SuspendLayout()
        Me.Panel_OL_WarnReturn.SuspendLayout()
        Me.Panel_OL_WarnDelay.SuspendLayout()
        Me.GroupBox_UL_Warn.SuspendLayout()
        Me.Panel_UL_Warn.SuspendLayout()
        Me.Panel_UL_WarnReturn.SuspendLayout()
        Me.Panel_UL_WarnDelay.SuspendLayout()
        CType(Me.TrackBar_ratedVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ratedVolt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ratedFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ratedFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_normalDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_normalDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_abnormalDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_abnormalDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_PT_primary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_PT_primary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_PT_secondary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_PT_secondary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OL_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_OL_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OL_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_OL_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_OL_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_OL_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_UL_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_UL_Warn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_UL_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_UL_WarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_UL_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_UL_WarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_MainsOpt
        '
        Me.Panel_MainsOpt.Controls.Add(Me.GroupBox_mainsOpt)
        Me.Panel_MainsOpt.Location = New System.Drawing.Point(0, 0)
        Me.Panel_MainsOpt.Name = "Panel_MainsOpt"
        Me.Panel_MainsOpt.Size = New System.Drawing.Size(700, 330)
        Me.Panel_MainsOpt.TabIndex = 0
        '
        'GroupBox_mainsOpt
        '
        Me.GroupBox_mainsOpt.Controls.Add(Me.Label_name_mainsType)
        Me.GroupBox_mainsOpt.Controls.Add(Me.ComboBox_mainsType)
        Me.GroupBox_mainsOpt.Controls.Add(Me.Panel_ratedVolt)
        Me.GroupBox_mainsOpt.Controls.Add(Me.Panel_ratedFreq)
        Me.GroupBox_mainsOpt.Controls.Add(Me.Panel_normalDelay)
        Me.GroupBox_mainsOpt.Controls.Add(Me.Panel_abnormalDelay)
        Me.GroupBox_mainsOpt.Controls.Add(Me.CheckBox_PT)
        Me.GroupBox_mainsOpt.Controls.Add(Me.Panel_PT)
        Me.GroupBox_mainsOpt.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_mainsOpt.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox_mainsOpt.Name = "GroupBox_mainsOpt"
        Me.GroupBox_mainsOpt.Size = New System.Drawing.Size(680, 300)
        Me.GroupBox_mainsOpt.TabIndex = 0
        Me.GroupBox_mainsOpt.TabStop = False
        '
        'Label_name_mainsType
        '
        Me.Label_name_mainsType.ForeColor = System.Drawing.Color.Black
        Me.Label_name_mainsType.Location = New System.Drawing.Point(15, 27)
        Me.Label_name_mainsType.Name = "Label_name_mainsType"
        Me.Label_name_mainsType.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_mainsType.TabIndex = 0
        '
        'ComboBox_mainsType
        '
        Me.ComboBox_mainsType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_mainsType.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_mainsType.FormattingEnabled = True
        Me.ComboBox_mainsType.Location = New System.Drawing.Point(170, 23)
        Me.ComboBox_mainsType.Name = "ComboBox_mainsType"
        Me.ComboBox_mainsType.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox_mainsType.TabIndex = 1
        '
        'Panel_ratedVolt
        '
        Me.Panel_ratedVolt.Controls.Add(Me.Label_name_ratedVolt)
        Me.Panel_ratedVolt.Controls.Add(Me.TrackBar_ratedVolt)
        Me.Panel_ratedVolt.Controls.Add(Me.NumericUpDown_ratedVolt)
        Me.Panel_ratedVolt.Controls.Add(Me.Label_value_ratedVolt)
        Me.Panel_ratedVolt.Controls.Add(Me.Label_range_ratedVolt)
        Me.Panel_ratedVolt.ForeColor = System.Drawing.Color.Black
        Me.Panel_ratedVolt.Location = New System.Drawing.Point(10, 50)
        Me.Panel_ratedVolt.Name = "Panel_ratedVolt"
        Me.Panel_ratedVolt.Size = New System.Drawing.Size(660, 30)
        Me.Panel_ratedVolt.TabIndex = 2
        '
        'Label_name_ratedVolt
        '
        Me.Label_name_ratedVolt.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_ratedVolt.Name = "Label_name_ratedVolt"
        Me.Label_name_ratedVolt.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_ratedVolt.TabIndex = 0
        '
        'TrackBar_ratedVolt
        '
        Me.TrackBar_ratedVolt.AutoSize = False
        Me.TrackBar_ratedVolt.LargeChange = 1
        Me.TrackBar_ratedVolt.Maximum = 1000
        Me.TrackBar_ratedVolt.Minimum = 10
        Me.TrackBar_ratedVolt.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_ratedVolt.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_ratedVolt.Name = "TrackBar_ratedVolt"
        Me.TrackBar_ratedVolt.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_ratedVolt.TabIndex = 1
        '
        'NumericUpDown_ratedVolt
        '
        Me.NumericUpDown_ratedVolt.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_ratedVolt.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_ratedVolt.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_ratedVolt.Name = "NumericUpDown_ratedVolt"
        Me.NumericUpDown_ratedVolt.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_ratedVolt.TabIndex = 2
        '
        'Label_value_ratedVolt
        '
        Me.Label_value_ratedVolt.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_ratedVolt.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_ratedVolt.Name = "Label_value_ratedVolt"
        Me.Label_value_ratedVolt.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_ratedVolt.TabIndex = 3
        '
        'Label_range_ratedVolt
        '
        Me.Label_range_ratedVolt.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_ratedVolt.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_ratedVolt.Name = "Label_range_ratedVolt"
        Me.Label_range_ratedVolt.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_ratedVolt.TabIndex = 4
        Me.Label_range_ratedVolt.Text = "(10-1000)V"
        '
        'Panel_ratedFreq
        '
        Me.Panel_ratedFreq.Controls.Add(Me.Label_name_ratedFreq)
        Me.Panel_ratedFreq.Controls.Add(Me.TrackBar_ratedFreq)
        Me.Panel_ratedFreq.Controls.Add(Me.NumericUpDown_ratedFreq)
        Me.Panel_ratedFreq.Controls.Add(Me.Label_value_ratedFreq)
        Me.Panel_ratedFreq.Controls.Add(Me.Label_range_ratedFreq)
        Me.Panel_ratedFreq.ForeColor = System.Drawing.Color.Black
        Me.Panel_ratedFreq.Location = New System.Drawing.Point(10, 80)
        Me.Panel_ratedFreq.Name = "Panel_ratedFreq"
        Me.Panel_ratedFreq.Size = New System.Drawing.Size(660, 30)
        Me.Panel_ratedFreq.TabIndex = 3
        '
        'Label_name_ratedFreq
        '
        Me.Label_name_ratedFreq.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_ratedFreq.Name = "Label_name_ratedFreq"
        Me.Label_name_ratedFreq.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_ratedFreq.TabIndex = 0
        '
        'TrackBar_ratedFreq
        '
        Me.TrackBar_ratedFreq.AutoSize = False
        Me.TrackBar_ratedFreq.LargeChange = 1
        Me.TrackBar_ratedFreq.Maximum = 6000
        Me.TrackBar_ratedFreq.Minimum = 100
        Me.TrackBar_ratedFreq.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_ratedFreq.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_ratedFreq.Name = "TrackBar_ratedFreq"
        Me.TrackBar_ratedFreq.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_ratedFreq.TabIndex = 1
        '
        'NumericUpDown_ratedFreq
        '
        Me.NumericUpDown_ratedFreq.DecimalPlaces = 1
        Me.NumericUpDown_ratedFreq.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_ratedFreq.Maximum = New Decimal(New Integer() {6000, 0, 0, 65536})
        Me.NumericUpDown_ratedFreq.Minimum = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.NumericUpDown_ratedFreq.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_ratedFreq.Name = "NumericUpDown_ratedFreq"
        Me.NumericUpDown_ratedFreq.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_ratedFreq.TabIndex = 2
        '
        'Label_value_ratedFreq
        '
        Me.Label_value_ratedFreq.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_ratedFreq.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_ratedFreq.Name = "Label_value_ratedFreq"
        Me.Label_value_ratedFreq.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_ratedFreq.TabIndex = 3
        '
        'Label_range_ratedFreq
        '
        Me.Label_range_ratedFreq.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_ratedFreq.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_ratedFreq.Name = "Label_range_ratedFreq"
        Me.Label_range_ratedFreq.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_ratedFreq.TabIndex = 4
        Me.Label_range_ratedFreq.Text = "(10.0-600.0)Hz"
        '
        'Panel_normalDelay
        '
        Me.Panel_normalDelay.Controls.Add(Me.Label_name_normalDelay)
        Me.Panel_normalDelay.Controls.Add(Me.TrackBar_normalDelay)
        Me.Panel_normalDelay.Controls.Add(Me.NumericUpDown_normalDelay)
        Me.Panel_normalDelay.Controls.Add(Me.Label_value_normalDelay)
        Me.Panel_normalDelay.Controls.Add(Me.Label_range_normalDelay)
        Me.Panel_normalDelay.ForeColor = System.Drawing.Color.Black
        Me.Panel_normalDelay.Location = New System.Drawing.Point(10, 110)
        Me.Panel_normalDelay.Name = "Panel_normalDelay"
        Me.Panel_normalDelay.Size = New System.Drawing.Size(660, 30)
        Me.Panel_normalDelay.TabIndex = 4
        '
        'Label_name_normalDelay
        '
        Me.Label_name_normalDelay.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_normalDelay.Name = "Label_name_normalDelay"
        Me.Label_name_normalDelay.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_normalDelay.TabIndex = 0
        '
        'TrackBar_normalDelay
        '
        Me.TrackBar_normalDelay.AutoSize = False
        Me.TrackBar_normalDelay.LargeChange = 1
        Me.TrackBar_normalDelay.Maximum = 3600
        Me.TrackBar_normalDelay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_normalDelay.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_normalDelay.Name = "TrackBar_normalDelay"
        Me.TrackBar_normalDelay.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_normalDelay.TabIndex = 1
        '
        'NumericUpDown_normalDelay
        '
        Me.NumericUpDown_normalDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_normalDelay.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_normalDelay.Name = "NumericUpDown_normalDelay"
        Me.NumericUpDown_normalDelay.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_normalDelay.TabIndex = 2
        '
        'Label_value_normalDelay
        '
        Me.Label_value_normalDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_normalDelay.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_normalDelay.Name = "Label_value_normalDelay"
        Me.Label_value_normalDelay.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_normalDelay.TabIndex = 3
        '
        'Label_range_normalDelay
        '
        Me.Label_range_normalDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_normalDelay.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_normalDelay.Name = "Label_range_normalDelay"
        Me.Label_range_normalDelay.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_normalDelay.TabIndex = 4
        Me.Label_range_normalDelay.Text = "(0-3600)s"
        '
        'Panel_abnormalDelay
        '
        Me.Panel_abnormalDelay.Controls.Add(Me.Label_name_abnormalDelay)
        Me.Panel_abnormalDelay.Controls.Add(Me.TrackBar_abnormalDelay)
        Me.Panel_abnormalDelay.Controls.Add(Me.NumericUpDown_abnormalDelay)
        Me.Panel_abnormalDelay.Controls.Add(Me.Label_value_abnormalDelay)
        Me.Panel_abnormalDelay.Controls.Add(Me.Label_range_abnormalDelay)
        Me.Panel_abnormalDelay.ForeColor = System.Drawing.Color.Black
        Me.Panel_abnormalDelay.Location = New System.Drawing.Point(10, 140)
        Me.Panel_abnormalDelay.Name = "Panel_abnormalDelay"
        Me.Panel_abnormalDelay.Size = New System.Drawing.Size(660, 30)
        Me.Panel_abnormalDelay.TabIndex = 5
        '
        'Label_name_abnormalDelay
        '
        Me.Label_name_abnormalDelay.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_abnormalDelay.Name = "Label_name_abnormalDelay"
        Me.Label_name_abnormalDelay.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_abnormalDelay.TabIndex = 0
        '
        'TrackBar_abnormalDelay
        '
        Me.TrackBar_abnormalDelay.AutoSize = False
        Me.TrackBar_abnormalDelay.LargeChange = 1
        Me.TrackBar_abnormalDelay.Maximum = 3600
        Me.TrackBar_abnormalDelay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_abnormalDelay.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_abnormalDelay.Name = "TrackBar_abnormalDelay"
        Me.TrackBar_abnormalDelay.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_abnormalDelay.TabIndex = 1
        '
        'NumericUpDown_abnormalDelay
        '
        Me.NumericUpDown_abnormalDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_abnormalDelay.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_abnormalDelay.Name = "NumericUpDown_abnormalDelay"
        Me.NumericUpDown_abnormalDelay.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_abnormalDelay.TabIndex = 2
        '
        'Label_value_abnormalDelay
        '
        Me.Label_value_abnormalDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_abnormalDelay.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_abnormalDelay.Name = "Label_value_abnormalDelay"
        Me.Label_value_abnormalDelay.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_abnormalDelay.TabIndex = 3
        '
        'Label_range_abnormalDelay
        '
        Me.Label_range_abnormalDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_abnormalDelay.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_abnormalDelay.Name = "Label_range_abnormalDelay"
        Me.Label_range_abnormalDelay.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_abnormalDelay.TabIndex = 4
        Me.Label_range_abnormalDelay.Text = "(0-3600)s"
        '
        'CheckBox_PT
        '
        Me.CheckBox_PT.AutoSize = True
        Me.CheckBox_PT.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_PT.Location = New System.Drawing.Point(15, 178)
        Me.CheckBox_PT.Name = "CheckBox_PT"
        Me.CheckBox_PT.TabIndex = 6
        Me.CheckBox_PT.UseVisualStyleBackColor = True
        '
        'Panel_PT
        '
        Me.Panel_PT.Controls.Add(Me.Label_name_PT_primary)
        Me.Panel_PT.Controls.Add(Me.TrackBar_PT_primary)
        Me.Panel_PT.Controls.Add(Me.NumericUpDown_PT_primary)
        Me.Panel_PT.Controls.Add(Me.Label_value_PT_primary)
        Me.Panel_PT.Controls.Add(Me.Label_range_PT_primary)
        Me.Panel_PT.Controls.Add(Me.Panel_PT_secondary)
        Me.Panel_PT.ForeColor = System.Drawing.Color.Black
        Me.Panel_PT.Location = New System.Drawing.Point(10, 205)
        Me.Panel_PT.Name = "Panel_PT"
        Me.Panel_PT.Size = New System.Drawing.Size(660, 60)
        Me.Panel_PT.TabIndex = 7
        '
        'Label_name_PT_primary
        '
        Me.Label_name_PT_primary.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_PT_primary.Name = "Label_name_PT_primary"
        Me.Label_name_PT_primary.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_PT_primary.TabIndex = 0
        '
        'TrackBar_PT_primary
        '
        Me.TrackBar_PT_primary.AutoSize = False
        Me.TrackBar_PT_primary.LargeChange = 1
        Me.TrackBar_PT_primary.Maximum = 1000
        Me.TrackBar_PT_primary.Minimum = 10
        Me.TrackBar_PT_primary.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_PT_primary.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_PT_primary.Name = "TrackBar_PT_primary"
        Me.TrackBar_PT_primary.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_PT_primary.TabIndex = 1
        '
        'NumericUpDown_PT_primary
        '
        Me.NumericUpDown_PT_primary.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_PT_primary.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_PT_primary.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_PT_primary.Name = "NumericUpDown_PT_primary"
        Me.NumericUpDown_PT_primary.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_PT_primary.TabIndex = 2
        '
        'Label_value_PT_primary
        '
        Me.Label_value_PT_primary.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_PT_primary.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_PT_primary.Name = "Label_value_PT_primary"
        Me.Label_value_PT_primary.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_PT_primary.TabIndex = 3
        '
        'Label_range_PT_primary
        '
        Me.Label_range_PT_primary.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_PT_primary.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_PT_primary.Name = "Label_range_PT_primary"
        Me.Label_range_PT_primary.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_PT_primary.TabIndex = 4
        Me.Label_range_PT_primary.Text = "(10-1000)V"
        '
        'Panel_PT_secondary
        '
        Me.Panel_PT_secondary.Controls.Add(Me.Label_name_PT_secondary)
        Me.Panel_PT_secondary.Controls.Add(Me.TrackBar_PT_secondary)
        Me.Panel_PT_secondary.Controls.Add(Me.NumericUpDown_PT_secondary)
        Me.Panel_PT_secondary.Controls.Add(Me.Label_value_PT_secondary)
        Me.Panel_PT_secondary.Controls.Add(Me.Label_range_PT_secondary)
        Me.Panel_PT_secondary.Location = New System.Drawing.Point(0, 30)
        Me.Panel_PT_secondary.Name = "Panel_PT_secondary"
        Me.Panel_PT_secondary.Size = New System.Drawing.Size(660, 30)
        Me.Panel_PT_secondary.TabIndex = 5
        '
        'Label_name_PT_secondary
        '
        Me.Label_name_PT_secondary.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_PT_secondary.Name = "Label_name_PT_secondary"
        Me.Label_name_PT_secondary.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_PT_secondary.TabIndex = 0
        '
        'TrackBar_PT_secondary
        '
        Me.TrackBar_PT_secondary.AutoSize = False
        Me.TrackBar_PT_secondary.LargeChange = 1
        Me.TrackBar_PT_secondary.Maximum = 1000
        Me.TrackBar_PT_secondary.Minimum = 10
        Me.TrackBar_PT_secondary.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_PT_secondary.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_PT_secondary.Name = "TrackBar_PT_secondary"
        Me.TrackBar_PT_secondary.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_PT_secondary.TabIndex = 1
        '
        'NumericUpDown_PT_secondary
        '
        Me.NumericUpDown_PT_secondary.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_PT_secondary.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_PT_secondary.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_PT_secondary.Name = "NumericUpDown_PT_secondary"
        Me.NumericUpDown_PT_secondary.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_PT_secondary.TabIndex = 2
        '
        'Label_value_PT_secondary
        '
        Me.Label_value_PT_secondary.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_PT_secondary.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_PT_secondary.Name = "Label_value_PT_secondary"
        Me.Label_value_PT_secondary.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_PT_secondary.TabIndex = 3
        '
        'Label_range_PT_secondary
        '
        Me.Label_range_PT_secondary.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_PT_secondary.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_PT_secondary.Name = "Label_range_PT_secondary"
        Me.Label_range_PT_secondary.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_PT_secondary.TabIndex = 4
        Me.Label_range_PT_secondary.Text = "(10-1000)V"
        '
        'Panel_UnderOverLimit_Protect
        '
        Me.Panel_UnderOverLimit_Protect.Controls.Add(Me.GroupBox_OL_Warn)
        Me.Panel_UnderOverLimit_Protect.Controls.Add(Me.GroupBox_UL_Warn)
        Me.Panel_UnderOverLimit_Protect.Location = New System.Drawing.Point(0, 0)
        Me.Panel_UnderOverLimit_Protect.Name = "Panel_UnderOverLimit_Protect"
        Me.Panel_UnderOverLimit_Protect.Size = New System.Drawing.Size(700, 330)
        Me.Panel_UnderOverLimit_Protect.TabIndex = 1
        '
        'GroupBox_OL_Warn
        '
        Me.GroupBox_OL_Warn.Controls.Add(Me.CheckBox_OL_Warn)
        Me.GroupBox_OL_Warn.Controls.Add(Me.Panel_OL_Warn)
        Me.GroupBox_OL_Warn.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_OL_Warn.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox_OL_Warn.Name = "GroupBox_OL_Warn"
        Me.GroupBox_OL_Warn.Size = New System.Drawing.Size(680, 145)
        Me.GroupBox_OL_Warn.TabIndex = 0
        Me.GroupBox_OL_Warn.TabStop = False
        '
        'CheckBox_OL_Warn
        '
        Me.CheckBox_OL_Warn.AutoSize = True
        Me.CheckBox_OL_Warn.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_OL_Warn.Location = New System.Drawing.Point(15, 18)
        Me.CheckBox_OL_Warn.Name = "CheckBox_OL_Warn"
        Me.CheckBox_OL_Warn.TabIndex = 0
        Me.CheckBox_OL_Warn.UseVisualStyleBackColor = True
        '
        'Panel_OL_Warn
        '
        Me.Panel_OL_Warn.Controls.Add(Me.Label_name_OL_Warn)
        Me.Panel_OL_Warn.Controls.Add(Me.TrackBar_OL_Warn)
        Me.Panel_OL_Warn.Controls.Add(Me.NumericUpDown_OL_Warn)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_value_OL_Warn)
        Me.Panel_OL_Warn.Controls.Add(Me.Label_range_OL_Warn)
        Me.Panel_OL_Warn.Controls.Add(Me.Panel_OL_WarnReturn)
        Me.Panel_OL_Warn.Controls.Add(Me.Panel_OL_WarnDelay)
        Me.Panel_OL_Warn.ForeColor = System.Drawing.Color.Black
        Me.Panel_OL_Warn.Location = New System.Drawing.Point(10, 42)
        Me.Panel_OL_Warn.Name = "Panel_OL_Warn"
        Me.Panel_OL_Warn.Size = New System.Drawing.Size(660, 92)
        Me.Panel_OL_Warn.TabIndex = 1
        '
        'Label_name_OL_Warn
        '
        Me.Label_name_OL_Warn.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_OL_Warn.Name = "Label_name_OL_Warn"
        Me.Label_name_OL_Warn.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_OL_Warn.TabIndex = 0
        '
        'TrackBar_OL_Warn
        '
        Me.TrackBar_OL_Warn.AutoSize = False
        Me.TrackBar_OL_Warn.LargeChange = 1
        Me.TrackBar_OL_Warn.Maximum = 200
        Me.TrackBar_OL_Warn.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_OL_Warn.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_OL_Warn.Name = "TrackBar_OL_Warn"
        Me.TrackBar_OL_Warn.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_OL_Warn.TabIndex = 1
        '
        'NumericUpDown_OL_Warn
        '
        Me.NumericUpDown_OL_Warn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_OL_Warn.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_OL_Warn.Name = "NumericUpDown_OL_Warn"
        Me.NumericUpDown_OL_Warn.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_OL_Warn.TabIndex = 2
        '
        'Label_value_OL_Warn
        '
        Me.Label_value_OL_Warn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OL_Warn.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_OL_Warn.Name = "Label_value_OL_Warn"
        Me.Label_value_OL_Warn.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_OL_Warn.TabIndex = 3
        '
        'Label_range_OL_Warn
        '
        Me.Label_range_OL_Warn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OL_Warn.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_OL_Warn.Name = "Label_range_OL_Warn"
        Me.Label_range_OL_Warn.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_OL_Warn.TabIndex = 4
        Me.Label_range_OL_Warn.Text = "(0-200)%"
        '
        'Panel_OL_WarnReturn
        '
        Me.Panel_OL_WarnReturn.Controls.Add(Me.Label_name_OL_WarnReturn)
        Me.Panel_OL_WarnReturn.Controls.Add(Me.TrackBar_OL_WarnReturn)
        Me.Panel_OL_WarnReturn.Controls.Add(Me.NumericUpDown_OL_WarnReturn)
        Me.Panel_OL_WarnReturn.Controls.Add(Me.Label_value_OL_WarnReturn)
        Me.Panel_OL_WarnReturn.Controls.Add(Me.Label_range_OL_WarnReturn)
        Me.Panel_OL_WarnReturn.Location = New System.Drawing.Point(0, 30)
        Me.Panel_OL_WarnReturn.Name = "Panel_OL_WarnReturn"
        Me.Panel_OL_WarnReturn.Size = New System.Drawing.Size(660, 30)
        Me.Panel_OL_WarnReturn.TabIndex = 5
        '
        'Label_name_OL_WarnReturn
        '
        Me.Label_name_OL_WarnReturn.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_OL_WarnReturn.Name = "Label_name_OL_WarnReturn"
        Me.Label_name_OL_WarnReturn.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_OL_WarnReturn.TabIndex = 0
        '
        'TrackBar_OL_WarnReturn
        '
        Me.TrackBar_OL_WarnReturn.AutoSize = False
        Me.TrackBar_OL_WarnReturn.LargeChange = 1
        Me.TrackBar_OL_WarnReturn.Maximum = 200
        Me.TrackBar_OL_WarnReturn.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_OL_WarnReturn.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_OL_WarnReturn.Name = "TrackBar_OL_WarnReturn"
        Me.TrackBar_OL_WarnReturn.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_OL_WarnReturn.TabIndex = 1
        '
        'NumericUpDown_OL_WarnReturn
        '
        Me.NumericUpDown_OL_WarnReturn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_OL_WarnReturn.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_OL_WarnReturn.Name = "NumericUpDown_OL_WarnReturn"
        Me.NumericUpDown_OL_WarnReturn.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_OL_WarnReturn.TabIndex = 2
        '
        'Label_value_OL_WarnReturn
        '
        Me.Label_value_OL_WarnReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OL_WarnReturn.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_OL_WarnReturn.Name = "Label_value_OL_WarnReturn"
        Me.Label_value_OL_WarnReturn.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_OL_WarnReturn.TabIndex = 3
        '
        'Label_range_OL_WarnReturn
        '
        Me.Label_range_OL_WarnReturn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OL_WarnReturn.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_OL_WarnReturn.Name = "Label_range_OL_WarnReturn"
        Me.Label_range_OL_WarnReturn.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_OL_WarnReturn.TabIndex = 4
        Me.Label_range_OL_WarnReturn.Text = "(0-200)%"
        '
        'Panel_OL_WarnDelay
        '
        Me.Panel_OL_WarnDelay.Controls.Add(Me.Label_name_OL_WarnDelay)
        Me.Panel_OL_WarnDelay.Controls.Add(Me.TrackBar_OL_WarnDelay)
        Me.Panel_OL_WarnDelay.Controls.Add(Me.NumericUpDown_OL_WarnDelay)
        Me.Panel_OL_WarnDelay.Controls.Add(Me.Label_value_OL_WarnDelay)
        Me.Panel_OL_WarnDelay.Controls.Add(Me.Label_range_OL_WarnDelay)
        Me.Panel_OL_WarnDelay.Location = New System.Drawing.Point(0, 60)
        Me.Panel_OL_WarnDelay.Name = "Panel_OL_WarnDelay"
        Me.Panel_OL_WarnDelay.Size = New System.Drawing.Size(660, 30)
        Me.Panel_OL_WarnDelay.TabIndex = 6
        '
        'Label_name_OL_WarnDelay
        '
        Me.Label_name_OL_WarnDelay.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_OL_WarnDelay.Name = "Label_name_OL_WarnDelay"
        Me.Label_name_OL_WarnDelay.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_OL_WarnDelay.TabIndex = 0
        '
        'TrackBar_OL_WarnDelay
        '
        Me.TrackBar_OL_WarnDelay.AutoSize = False
        Me.TrackBar_OL_WarnDelay.LargeChange = 1
        Me.TrackBar_OL_WarnDelay.Maximum = 3600
        Me.TrackBar_OL_WarnDelay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_OL_WarnDelay.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_OL_WarnDelay.Name = "TrackBar_OL_WarnDelay"
        Me.TrackBar_OL_WarnDelay.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_OL_WarnDelay.TabIndex = 1
        '
        'NumericUpDown_OL_WarnDelay
        '
        Me.NumericUpDown_OL_WarnDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_OL_WarnDelay.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_OL_WarnDelay.Name = "NumericUpDown_OL_WarnDelay"
        Me.NumericUpDown_OL_WarnDelay.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_OL_WarnDelay.TabIndex = 2
        '
        'Label_value_OL_WarnDelay
        '
        Me.Label_value_OL_WarnDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_OL_WarnDelay.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_OL_WarnDelay.Name = "Label_value_OL_WarnDelay"
        Me.Label_value_OL_WarnDelay.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_OL_WarnDelay.TabIndex = 3
        '
        'Label_range_OL_WarnDelay
        '
        Me.Label_range_OL_WarnDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_OL_WarnDelay.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_OL_WarnDelay.Name = "Label_range_OL_WarnDelay"
        Me.Label_range_OL_WarnDelay.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_OL_WarnDelay.TabIndex = 4
        Me.Label_range_OL_WarnDelay.Text = "(0-3600)s"
        '
        'GroupBox_UL_Warn
        '
        Me.GroupBox_UL_Warn.Controls.Add(Me.CheckBox_UL_Warn)
        Me.GroupBox_UL_Warn.Controls.Add(Me.Panel_UL_Warn)
        Me.GroupBox_UL_Warn.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_UL_Warn.Location = New System.Drawing.Point(10, 165)
        Me.GroupBox_UL_Warn.Name = "GroupBox_UL_Warn"
        Me.GroupBox_UL_Warn.Size = New System.Drawing.Size(680, 145)
        Me.GroupBox_UL_Warn.TabIndex = 1
        Me.GroupBox_UL_Warn.TabStop = False
        '
        'CheckBox_UL_Warn
        '
        Me.CheckBox_UL_Warn.AutoSize = True
        Me.CheckBox_UL_Warn.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_UL_Warn.Location = New System.Drawing.Point(15, 18)
        Me.CheckBox_UL_Warn.Name = "CheckBox_UL_Warn"
        Me.CheckBox_UL_Warn.TabIndex = 0
        Me.CheckBox_UL_Warn.UseVisualStyleBackColor = True
        '
        'Panel_UL_Warn
        '
        Me.Panel_UL_Warn.Controls.Add(Me.Label_name_UL_Warn)
        Me.Panel_UL_Warn.Controls.Add(Me.TrackBar_UL_Warn)
        Me.Panel_UL_Warn.Controls.Add(Me.NumericUpDown_UL_Warn)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_value_UL_Warn)
        Me.Panel_UL_Warn.Controls.Add(Me.Label_range_UL_Warn)
        Me.Panel_UL_Warn.Controls.Add(Me.Panel_UL_WarnReturn)
        Me.Panel_UL_Warn.Controls.Add(Me.Panel_UL_WarnDelay)
        Me.Panel_UL_Warn.ForeColor = System.Drawing.Color.Black
        Me.Panel_UL_Warn.Location = New System.Drawing.Point(10, 42)
        Me.Panel_UL_Warn.Name = "Panel_UL_Warn"
        Me.Panel_UL_Warn.Size = New System.Drawing.Size(660, 92)
        Me.Panel_UL_Warn.TabIndex = 1
        '
        'Label_name_UL_Warn
        '
        Me.Label_name_UL_Warn.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_UL_Warn.Name = "Label_name_UL_Warn"
        Me.Label_name_UL_Warn.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_UL_Warn.TabIndex = 0
        '
        'TrackBar_UL_Warn
        '
        Me.TrackBar_UL_Warn.AutoSize = False
        Me.TrackBar_UL_Warn.LargeChange = 1
        Me.TrackBar_UL_Warn.Maximum = 200
        Me.TrackBar_UL_Warn.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_UL_Warn.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_UL_Warn.Name = "TrackBar_UL_Warn"
        Me.TrackBar_UL_Warn.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_UL_Warn.TabIndex = 1
        '
        'NumericUpDown_UL_Warn
        '
        Me.NumericUpDown_UL_Warn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_UL_Warn.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_UL_Warn.Name = "NumericUpDown_UL_Warn"
        Me.NumericUpDown_UL_Warn.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_UL_Warn.TabIndex = 2
        '
        'Label_value_UL_Warn
        '
        Me.Label_value_UL_Warn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_UL_Warn.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_UL_Warn.Name = "Label_value_UL_Warn"
        Me.Label_value_UL_Warn.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_UL_Warn.TabIndex = 3
        '
        'Label_range_UL_Warn
        '
        Me.Label_range_UL_Warn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_UL_Warn.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_UL_Warn.Name = "Label_range_UL_Warn"
        Me.Label_range_UL_Warn.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_UL_Warn.TabIndex = 4
        Me.Label_range_UL_Warn.Text = "(0-200)%"
        '
        'Panel_UL_WarnReturn
        '
        Me.Panel_UL_WarnReturn.Controls.Add(Me.Label_name_UL_WarnReturn)
        Me.Panel_UL_WarnReturn.Controls.Add(Me.TrackBar_UL_WarnReturn)
        Me.Panel_UL_WarnReturn.Controls.Add(Me.NumericUpDown_UL_WarnReturn)
        Me.Panel_UL_WarnReturn.Controls.Add(Me.Label_value_UL_WarnReturn)
        Me.Panel_UL_WarnReturn.Controls.Add(Me.Label_range_UL_WarnReturn)
        Me.Panel_UL_WarnReturn.Location = New System.Drawing.Point(0, 30)
        Me.Panel_UL_WarnReturn.Name = "Panel_UL_WarnReturn"
        Me.Panel_UL_WarnReturn.Size = New System.Drawing.Size(660, 30)
        Me.Panel_UL_WarnReturn.TabIndex = 5
        '
        'Label_name_UL_WarnReturn
        '
        Me.Label_name_UL_WarnReturn.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_UL_WarnReturn.Name = "Label_name_UL_WarnReturn"
        Me.Label_name_UL_WarnReturn.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_UL_WarnReturn.TabIndex = 0
        '
        'TrackBar_UL_WarnReturn
        '
        Me.TrackBar_UL_WarnReturn.AutoSize = False
        Me.TrackBar_UL_WarnReturn.LargeChange = 1
        Me.TrackBar_UL_WarnReturn.Maximum = 200
        Me.TrackBar_UL_WarnReturn.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_UL_WarnReturn.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_UL_WarnReturn.Name = "TrackBar_UL_WarnReturn"
        Me.TrackBar_UL_WarnReturn.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_UL_WarnReturn.TabIndex = 1
        '
        'NumericUpDown_UL_WarnReturn
        '
        Me.NumericUpDown_UL_WarnReturn.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown_UL_WarnReturn.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_UL_WarnReturn.Name = "NumericUpDown_UL_WarnReturn"
        Me.NumericUpDown_UL_WarnReturn.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_UL_WarnReturn.TabIndex = 2
        '
        'Label_value_UL_WarnReturn
        '
        Me.Label_value_UL_WarnReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_UL_WarnReturn.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_UL_WarnReturn.Name = "Label_value_UL_WarnReturn"
        Me.Label_value_UL_WarnReturn.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_UL_WarnReturn.TabIndex = 3
        '
        'Label_range_UL_WarnReturn
        '
        Me.Label_range_UL_WarnReturn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_UL_WarnReturn.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_UL_WarnReturn.Name = "Label_range_UL_WarnReturn"
        Me.Label_range_UL_WarnReturn.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_UL_WarnReturn.TabIndex = 4
        Me.Label_range_UL_WarnReturn.Text = "(0-200)%"
        '
        'Panel_UL_WarnDelay
        '
        Me.Panel_UL_WarnDelay.Controls.Add(Me.Label_name_UL_WarnDelay)
        Me.Panel_UL_WarnDelay.Controls.Add(Me.TrackBar_UL_WarnDelay)
        Me.Panel_UL_WarnDelay.Controls.Add(Me.NumericUpDown_UL_WarnDelay)
        Me.Panel_UL_WarnDelay.Controls.Add(Me.Label_value_UL_WarnDelay)
        Me.Panel_UL_WarnDelay.Controls.Add(Me.Label_range_UL_WarnDelay)
        Me.Panel_UL_WarnDelay.Location = New System.Drawing.Point(0, 60)
        Me.Panel_UL_WarnDelay.Name = "Panel_UL_WarnDelay"
        Me.Panel_UL_WarnDelay.Size = New System.Drawing.Size(660, 30)
        Me.Panel_UL_WarnDelay.TabIndex = 6
        '
        'Label_name_UL_WarnDelay
        '
        Me.Label_name_UL_WarnDelay.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_UL_WarnDelay.Name = "Label_name_UL_WarnDelay"
        Me.Label_name_UL_WarnDelay.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_UL_WarnDelay.TabIndex = 0
        '
        'TrackBar_UL_WarnDelay
        '
        Me.TrackBar_UL_WarnDelay.AutoSize = False
        Me.TrackBar_UL_WarnDelay.LargeChange = 1
        Me.TrackBar_UL_WarnDelay.Maximum = 3600
        Me.TrackBar_UL_WarnDelay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_UL_WarnDelay.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_UL_WarnDelay.Name = "TrackBar_UL_WarnDelay"
        Me.TrackBar_UL_WarnDelay.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_UL_WarnDelay.TabIndex = 1
        '
        'NumericUpDown_UL_WarnDelay
        '
        Me.NumericUpDown_UL_WarnDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_UL_WarnDelay.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_UL_WarnDelay.Name = "NumericUpDown_UL_WarnDelay"
        Me.NumericUpDown_UL_WarnDelay.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_UL_WarnDelay.TabIndex = 2
        '
        'Label_value_UL_WarnDelay
        '
        Me.Label_value_UL_WarnDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_UL_WarnDelay.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_UL_WarnDelay.Name = "Label_value_UL_WarnDelay"
        Me.Label_value_UL_WarnDelay.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_UL_WarnDelay.TabIndex = 3
        '
        'Label_range_UL_WarnDelay
        '
        Me.Label_range_UL_WarnDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_UL_WarnDelay.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_UL_WarnDelay.Name = "Label_range_UL_WarnDelay"
        Me.Label_range_UL_WarnDelay.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_UL_WarnDelay.TabIndex = 4
        Me.Label_range_UL_WarnDelay.Text = "(0-3600)s"
        '
        'Frm_Mains
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 330)
        Me.Controls.Add(Me.Panel_MainsOpt)
        Me.Controls.Add(Me.Panel_UnderOverLimit_Protect)
        Me.Name = "Frm_Mains"
        Me.Text = "Frm_Mains"
        Me.Panel_UL_WarnDelay.ResumeLayout(False)
        Me.Panel_UL_WarnReturn.ResumeLayout(False)
        Me.Panel_UL_Warn.ResumeLayout(False)
        Me.GroupBox_UL_Warn.ResumeLayout(False)
        Me.GroupBox_UL_Warn.PerformLayout()
        Me.Panel_OL_WarnDelay.ResumeLayout(False)
        Me.Panel_OL_WarnReturn.ResumeLayout(False)
        Me.Panel_OL_Warn.ResumeLayout(False)
        Me.GroupBox_OL_Warn.ResumeLayout(False)
        Me.GroupBox_OL_Warn.PerformLayout()
        Me.Panel_UnderOverLimit_Protect.ResumeLayout(False)
        Me.Panel_PT_secondary.ResumeLayout(False)
        Me.Panel_PT.ResumeLayout(False)
        Me.Panel_abnormalDelay.ResumeLayout(False)
        Me.Panel_normalDelay.ResumeLayout(False)
        Me.Panel_ratedFreq.ResumeLayout(False)
        Me.Panel_ratedVolt.ResumeLayout(False)
        Me.GroupBox_mainsOpt.ResumeLayout(False)
        Me.GroupBox_mainsOpt.PerformLayout()
        Me.Panel_MainsOpt.ResumeLayout(False)
        CType(Me.TrackBar_ratedVolt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_ratedVolt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ratedFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_ratedFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_normalDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_normalDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_abnormalDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_abnormalDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_PT_primary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_PT_primary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_PT_secondary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_PT_secondary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OL_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_OL_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OL_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_OL_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_OL_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_OL_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_UL_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_UL_Warn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_UL_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_UL_WarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_UL_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_UL_WarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_MainsOpt As System.Windows.Forms.Panel
    Friend WithEvents GroupBox_mainsOpt As System.Windows.Forms.GroupBox
    Friend WithEvents Label_name_mainsType As System.Windows.Forms.Label
    Friend WithEvents ComboBox_mainsType As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_ratedVolt As System.Windows.Forms.Panel
    Friend WithEvents Label_name_ratedVolt As System.Windows.Forms.Label
    Friend WithEvents TrackBar_ratedVolt As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_ratedVolt As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_ratedVolt As System.Windows.Forms.Label
    Friend WithEvents Label_range_ratedVolt As System.Windows.Forms.Label
    Friend WithEvents Panel_ratedFreq As System.Windows.Forms.Panel
    Friend WithEvents Label_name_ratedFreq As System.Windows.Forms.Label
    Friend WithEvents TrackBar_ratedFreq As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_ratedFreq As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_ratedFreq As System.Windows.Forms.Label
    Friend WithEvents Label_range_ratedFreq As System.Windows.Forms.Label
    Friend WithEvents Panel_normalDelay As System.Windows.Forms.Panel
    Friend WithEvents Label_name_normalDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_normalDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_normalDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_normalDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_normalDelay As System.Windows.Forms.Label
    Friend WithEvents Panel_abnormalDelay As System.Windows.Forms.Panel
    Friend WithEvents Label_name_abnormalDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_abnormalDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_abnormalDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_abnormalDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_abnormalDelay As System.Windows.Forms.Label
    Friend WithEvents CheckBox_PT As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_PT As System.Windows.Forms.Panel
    Friend WithEvents Label_name_PT_primary As System.Windows.Forms.Label
    Friend WithEvents TrackBar_PT_primary As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_PT_primary As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_PT_primary As System.Windows.Forms.Label
    Friend WithEvents Label_range_PT_primary As System.Windows.Forms.Label
    Friend WithEvents Panel_PT_secondary As System.Windows.Forms.Panel
    Friend WithEvents Label_name_PT_secondary As System.Windows.Forms.Label
    Friend WithEvents TrackBar_PT_secondary As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_PT_secondary As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_PT_secondary As System.Windows.Forms.Label
    Friend WithEvents Label_range_PT_secondary As System.Windows.Forms.Label
    Friend WithEvents Panel_UnderOverLimit_Protect As System.Windows.Forms.Panel
    Friend WithEvents GroupBox_OL_Warn As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_OL_Warn As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_OL_Warn As System.Windows.Forms.Panel
    Friend WithEvents Label_name_OL_Warn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_OL_Warn As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_OL_Warn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_OL_Warn As System.Windows.Forms.Label
    Friend WithEvents Label_range_OL_Warn As System.Windows.Forms.Label
    Friend WithEvents Panel_OL_WarnReturn As System.Windows.Forms.Panel
    Friend WithEvents Label_name_OL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_OL_WarnReturn As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_OL_WarnReturn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_OL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_range_OL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Panel_OL_WarnDelay As System.Windows.Forms.Panel
    Friend WithEvents Label_name_OL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_OL_WarnDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_OL_WarnDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_OL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_OL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents GroupBox_UL_Warn As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_UL_Warn As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_UL_Warn As System.Windows.Forms.Panel
    Friend WithEvents Label_name_UL_Warn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_UL_Warn As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_UL_Warn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_UL_Warn As System.Windows.Forms.Label
    Friend WithEvents Label_range_UL_Warn As System.Windows.Forms.Label
    Friend WithEvents Panel_UL_WarnReturn As System.Windows.Forms.Panel
    Friend WithEvents Label_name_UL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_UL_WarnReturn As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_UL_WarnReturn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_UL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_range_UL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Panel_UL_WarnDelay As System.Windows.Forms.Panel
    Friend WithEvents Label_name_UL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_UL_WarnDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_UL_WarnDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_UL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_UL_WarnDelay As System.Windows.Forms.Label
End Class
