<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ECU_WaterTemp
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox_upperLimitWarn = New System.Windows.Forms.CheckBox
        Me.Panel_upperLimitWarn = New System.Windows.Forms.Panel
        Me.Label_name_upperLimitWarn_setVal = New System.Windows.Forms.Label
        Me.TrackBar_upperLimitWarn_setVal = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_upperLimitWarn_setVal = New System.Windows.Forms.NumericUpDown
        Me.Label_unit_upperLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_value_upperLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_range_upperLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_name_upperLimitWarnReturn = New System.Windows.Forms.Label
        Me.TrackBar_upperLimitWarnReturn = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_upperLimitWarnReturn = New System.Windows.Forms.NumericUpDown
        Me.Label_unit_upperLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_value_upperLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_range_upperLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_name_upperLimitWarnDelay = New System.Windows.Forms.Label
        Me.TrackBar_upperLimitWarnDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_upperLimitWarnDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_unit_upperLimitWarnDelay = New System.Windows.Forms.Label
        Me.Label_value_upperLimitWarnDelay = New System.Windows.Forms.Label
        Me.Label_range_upperLimitWarnDelay = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox_upperLimitShutdown = New System.Windows.Forms.CheckBox
        Me.Panel_upperLimitShutdown = New System.Windows.Forms.Panel
        Me.Label_name_upperLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.TrackBar_upperLimitShutdown_setVal = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_upperLimitShutdown_setVal = New System.Windows.Forms.NumericUpDown
        Me.Label_unit_upperLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.Label_value_upperLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.Label_range_upperLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.Label_name_upperLimitShutdownDelay = New System.Windows.Forms.Label
        Me.TrackBar_upperLimitShutdownDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_upperLimitShutdownDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_unit_upperLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_value_upperLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_range_upperLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel_upperLimitWarn.SuspendLayout()
        CType(Me.TrackBar_upperLimitWarn_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_upperLimitWarn_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_upperLimitWarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_upperLimitWarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_upperLimitWarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_upperLimitWarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel_upperLimitShutdown.SuspendLayout()
        CType(Me.TrackBar_upperLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_upperLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_upperLimitShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_upperLimitShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(850, 400)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(20, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(810, 360)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_upperLimitWarn)
        Me.GroupBox2.Controls.Add(Me.Panel_upperLimitWarn)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(15, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(780, 165)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'CheckBox_upperLimitWarn
        '
        Me.CheckBox_upperLimitWarn.AutoSize = True
        Me.CheckBox_upperLimitWarn.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_upperLimitWarn.Location = New System.Drawing.Point(15, 22)
        Me.CheckBox_upperLimitWarn.Name = "CheckBox_upperLimitWarn"
        Me.CheckBox_upperLimitWarn.Size = New System.Drawing.Size(120, 21)
        Me.CheckBox_upperLimitWarn.TabIndex = 3
        Me.CheckBox_upperLimitWarn.Text = ""
        Me.CheckBox_upperLimitWarn.UseVisualStyleBackColor = True
        '
        'Panel_upperLimitWarn
        '
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_name_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.TrackBar_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.NumericUpDown_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_unit_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_value_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_range_upperLimitWarn_setVal)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_name_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.TrackBar_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.NumericUpDown_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_unit_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_value_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_range_upperLimitWarnReturn)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_name_upperLimitWarnDelay)
        Me.Panel_upperLimitWarn.Controls.Add(Me.TrackBar_upperLimitWarnDelay)
        Me.Panel_upperLimitWarn.Controls.Add(Me.NumericUpDown_upperLimitWarnDelay)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_unit_upperLimitWarnDelay)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_value_upperLimitWarnDelay)
        Me.Panel_upperLimitWarn.Controls.Add(Me.Label_range_upperLimitWarnDelay)
        Me.Panel_upperLimitWarn.Location = New System.Drawing.Point(6, 50)
        Me.Panel_upperLimitWarn.Name = "Panel_upperLimitWarn"
        Me.Panel_upperLimitWarn.Size = New System.Drawing.Size(768, 110)
        Me.Panel_upperLimitWarn.TabIndex = 4
        '
        'Label_name_upperLimitWarn_setVal
        '
        Me.Label_name_upperLimitWarn_setVal.ForeColor = System.Drawing.Color.Black
        Me.Label_name_upperLimitWarn_setVal.Location = New System.Drawing.Point(10, 8)
        Me.Label_name_upperLimitWarn_setVal.Name = "Label_name_upperLimitWarn_setVal"
        Me.Label_name_upperLimitWarn_setVal.Size = New System.Drawing.Size(90, 20)
        Me.Label_name_upperLimitWarn_setVal.Text = ""
        '
        'TrackBar_upperLimitWarn_setVal
        '
        Me.TrackBar_upperLimitWarn_setVal.AutoSize = False
        Me.TrackBar_upperLimitWarn_setVal.LargeChange = 1
        Me.TrackBar_upperLimitWarn_setVal.Location = New System.Drawing.Point(100, 5)
        Me.TrackBar_upperLimitWarn_setVal.Maximum = 1000
        Me.TrackBar_upperLimitWarn_setVal.Name = "TrackBar_upperLimitWarn_setVal"
        Me.TrackBar_upperLimitWarn_setVal.Size = New System.Drawing.Size(220, 25)
        Me.TrackBar_upperLimitWarn_setVal.TabIndex = 5
        Me.TrackBar_upperLimitWarn_setVal.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_upperLimitWarn_setVal
        '
        Me.NumericUpDown_upperLimitWarn_setVal.Location = New System.Drawing.Point(330, 6)
        Me.NumericUpDown_upperLimitWarn_setVal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_upperLimitWarn_setVal.Name = "NumericUpDown_upperLimitWarn_setVal"
        Me.NumericUpDown_upperLimitWarn_setVal.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_upperLimitWarn_setVal.TabIndex = 6
        '
        'Label_unit_upperLimitWarn_setVal
        '
        Me.Label_unit_upperLimitWarn_setVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_upperLimitWarn_setVal.Location = New System.Drawing.Point(405, 8)
        Me.Label_unit_upperLimitWarn_setVal.Name = "Label_unit_upperLimitWarn_setVal"
        Me.Label_unit_upperLimitWarn_setVal.Size = New System.Drawing.Size(35, 20)
        Me.Label_unit_upperLimitWarn_setVal.Text = "°C"
        '
        'Label_value_upperLimitWarn_setVal
        '
        Me.Label_value_upperLimitWarn_setVal.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_upperLimitWarn_setVal.Location = New System.Drawing.Point(445, 8)
        Me.Label_value_upperLimitWarn_setVal.Name = "Label_value_upperLimitWarn_setVal"
        Me.Label_value_upperLimitWarn_setVal.Size = New System.Drawing.Size(220, 20)
        Me.Label_value_upperLimitWarn_setVal.Text = "0°C(32°F)"
        '
        'Label_range_upperLimitWarn_setVal
        '
        Me.Label_range_upperLimitWarn_setVal.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_upperLimitWarn_setVal.Location = New System.Drawing.Point(670, 8)
        Me.Label_range_upperLimitWarn_setVal.Name = "Label_range_upperLimitWarn_setVal"
        Me.Label_range_upperLimitWarn_setVal.Size = New System.Drawing.Size(95, 20)
        Me.Label_range_upperLimitWarn_setVal.Text = "(0-1000)°C"
        '
        'Label_name_upperLimitWarnReturn
        '
        Me.Label_name_upperLimitWarnReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_upperLimitWarnReturn.Location = New System.Drawing.Point(10, 43)
        Me.Label_name_upperLimitWarnReturn.Name = "Label_name_upperLimitWarnReturn"
        Me.Label_name_upperLimitWarnReturn.Size = New System.Drawing.Size(90, 20)
        Me.Label_name_upperLimitWarnReturn.Text = ""
        '
        'TrackBar_upperLimitWarnReturn
        '
        Me.TrackBar_upperLimitWarnReturn.AutoSize = False
        Me.TrackBar_upperLimitWarnReturn.LargeChange = 1
        Me.TrackBar_upperLimitWarnReturn.Location = New System.Drawing.Point(100, 40)
        Me.TrackBar_upperLimitWarnReturn.Maximum = 1000
        Me.TrackBar_upperLimitWarnReturn.Name = "TrackBar_upperLimitWarnReturn"
        Me.TrackBar_upperLimitWarnReturn.Size = New System.Drawing.Size(220, 25)
        Me.TrackBar_upperLimitWarnReturn.TabIndex = 7
        Me.TrackBar_upperLimitWarnReturn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_upperLimitWarnReturn
        '
        Me.NumericUpDown_upperLimitWarnReturn.Location = New System.Drawing.Point(330, 41)
        Me.NumericUpDown_upperLimitWarnReturn.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_upperLimitWarnReturn.Name = "NumericUpDown_upperLimitWarnReturn"
        Me.NumericUpDown_upperLimitWarnReturn.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_upperLimitWarnReturn.TabIndex = 8
        '
        'Label_unit_upperLimitWarnReturn
        '
        Me.Label_unit_upperLimitWarnReturn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_upperLimitWarnReturn.Location = New System.Drawing.Point(405, 43)
        Me.Label_unit_upperLimitWarnReturn.Name = "Label_unit_upperLimitWarnReturn"
        Me.Label_unit_upperLimitWarnReturn.Size = New System.Drawing.Size(35, 20)
        Me.Label_unit_upperLimitWarnReturn.Text = "°C"
        '
        'Label_value_upperLimitWarnReturn
        '
        Me.Label_value_upperLimitWarnReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_upperLimitWarnReturn.Location = New System.Drawing.Point(445, 43)
        Me.Label_value_upperLimitWarnReturn.Name = "Label_value_upperLimitWarnReturn"
        Me.Label_value_upperLimitWarnReturn.Size = New System.Drawing.Size(220, 20)
        Me.Label_value_upperLimitWarnReturn.Text = "0°C(32°F)"
        '
        'Label_range_upperLimitWarnReturn
        '
        Me.Label_range_upperLimitWarnReturn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_upperLimitWarnReturn.Location = New System.Drawing.Point(670, 43)
        Me.Label_range_upperLimitWarnReturn.Name = "Label_range_upperLimitWarnReturn"
        Me.Label_range_upperLimitWarnReturn.Size = New System.Drawing.Size(95, 20)
        Me.Label_range_upperLimitWarnReturn.Text = "(0-1000)°C"
        '
        'Label_name_upperLimitWarnDelay
        '
        Me.Label_name_upperLimitWarnDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_upperLimitWarnDelay.Location = New System.Drawing.Point(10, 78)
        Me.Label_name_upperLimitWarnDelay.Name = "Label_name_upperLimitWarnDelay"
        Me.Label_name_upperLimitWarnDelay.Size = New System.Drawing.Size(90, 20)
        Me.Label_name_upperLimitWarnDelay.Text = ""
        '
        'TrackBar_upperLimitWarnDelay
        '
        Me.TrackBar_upperLimitWarnDelay.AutoSize = False
        Me.TrackBar_upperLimitWarnDelay.LargeChange = 1
        Me.TrackBar_upperLimitWarnDelay.Location = New System.Drawing.Point(100, 75)
        Me.TrackBar_upperLimitWarnDelay.Maximum = 3600
        Me.TrackBar_upperLimitWarnDelay.Name = "TrackBar_upperLimitWarnDelay"
        Me.TrackBar_upperLimitWarnDelay.Size = New System.Drawing.Size(220, 25)
        Me.TrackBar_upperLimitWarnDelay.TabIndex = 9
        Me.TrackBar_upperLimitWarnDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_upperLimitWarnDelay
        '
        Me.NumericUpDown_upperLimitWarnDelay.Location = New System.Drawing.Point(330, 76)
        Me.NumericUpDown_upperLimitWarnDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_upperLimitWarnDelay.Name = "NumericUpDown_upperLimitWarnDelay"
        Me.NumericUpDown_upperLimitWarnDelay.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_upperLimitWarnDelay.TabIndex = 10
        '
        'Label_unit_upperLimitWarnDelay
        '
        Me.Label_unit_upperLimitWarnDelay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_upperLimitWarnDelay.Location = New System.Drawing.Point(405, 78)
        Me.Label_unit_upperLimitWarnDelay.Name = "Label_unit_upperLimitWarnDelay"
        Me.Label_unit_upperLimitWarnDelay.Size = New System.Drawing.Size(35, 20)
        Me.Label_unit_upperLimitWarnDelay.Text = "s"
        '
        'Label_value_upperLimitWarnDelay
        '
        Me.Label_value_upperLimitWarnDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_upperLimitWarnDelay.Location = New System.Drawing.Point(445, 78)
        Me.Label_value_upperLimitWarnDelay.Name = "Label_value_upperLimitWarnDelay"
        Me.Label_value_upperLimitWarnDelay.Size = New System.Drawing.Size(220, 20)
        Me.Label_value_upperLimitWarnDelay.Text = "0s"
        '
        'Label_range_upperLimitWarnDelay
        '
        Me.Label_range_upperLimitWarnDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_upperLimitWarnDelay.Location = New System.Drawing.Point(670, 78)
        Me.Label_range_upperLimitWarnDelay.Name = "Label_range_upperLimitWarnDelay"
        Me.Label_range_upperLimitWarnDelay.Size = New System.Drawing.Size(95, 20)
        Me.Label_range_upperLimitWarnDelay.Text = "(0-3600)s"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox_upperLimitShutdown)
        Me.GroupBox3.Controls.Add(Me.Panel_upperLimitShutdown)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(15, 210)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(780, 130)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        '
        'CheckBox_upperLimitShutdown
        '
        Me.CheckBox_upperLimitShutdown.AutoSize = True
        Me.CheckBox_upperLimitShutdown.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_upperLimitShutdown.Location = New System.Drawing.Point(15, 22)
        Me.CheckBox_upperLimitShutdown.Name = "CheckBox_upperLimitShutdown"
        Me.CheckBox_upperLimitShutdown.Size = New System.Drawing.Size(120, 21)
        Me.CheckBox_upperLimitShutdown.TabIndex = 12
        Me.CheckBox_upperLimitShutdown.Text = ""
        Me.CheckBox_upperLimitShutdown.UseVisualStyleBackColor = True
        '
        'Panel_upperLimitShutdown
        '
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_name_upperLimitShutdown_setVal)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.TrackBar_upperLimitShutdown_setVal)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.NumericUpDown_upperLimitShutdown_setVal)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_unit_upperLimitShutdown_setVal)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_value_upperLimitShutdown_setVal)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_range_upperLimitShutdown_setVal)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_name_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.TrackBar_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.NumericUpDown_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_unit_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_value_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Controls.Add(Me.Label_range_upperLimitShutdownDelay)
        Me.Panel_upperLimitShutdown.Location = New System.Drawing.Point(6, 50)
        Me.Panel_upperLimitShutdown.Name = "Panel_upperLimitShutdown"
        Me.Panel_upperLimitShutdown.Size = New System.Drawing.Size(768, 75)
        Me.Panel_upperLimitShutdown.TabIndex = 13
        '
        'Label_name_upperLimitShutdown_setVal
        '
        Me.Label_name_upperLimitShutdown_setVal.ForeColor = System.Drawing.Color.Black
        Me.Label_name_upperLimitShutdown_setVal.Location = New System.Drawing.Point(10, 8)
        Me.Label_name_upperLimitShutdown_setVal.Name = "Label_name_upperLimitShutdown_setVal"
        Me.Label_name_upperLimitShutdown_setVal.Size = New System.Drawing.Size(90, 20)
        Me.Label_name_upperLimitShutdown_setVal.Text = ""
        '
        'TrackBar_upperLimitShutdown_setVal
        '
        Me.TrackBar_upperLimitShutdown_setVal.AutoSize = False
        Me.TrackBar_upperLimitShutdown_setVal.LargeChange = 1
        Me.TrackBar_upperLimitShutdown_setVal.Location = New System.Drawing.Point(100, 5)
        Me.TrackBar_upperLimitShutdown_setVal.Maximum = 1000
        Me.TrackBar_upperLimitShutdown_setVal.Name = "TrackBar_upperLimitShutdown_setVal"
        Me.TrackBar_upperLimitShutdown_setVal.Size = New System.Drawing.Size(220, 25)
        Me.TrackBar_upperLimitShutdown_setVal.TabIndex = 14
        Me.TrackBar_upperLimitShutdown_setVal.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_upperLimitShutdown_setVal
        '
        Me.NumericUpDown_upperLimitShutdown_setVal.Location = New System.Drawing.Point(330, 6)
        Me.NumericUpDown_upperLimitShutdown_setVal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_upperLimitShutdown_setVal.Name = "NumericUpDown_upperLimitShutdown_setVal"
        Me.NumericUpDown_upperLimitShutdown_setVal.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_upperLimitShutdown_setVal.TabIndex = 15
        '
        'Label_unit_upperLimitShutdown_setVal
        '
        Me.Label_unit_upperLimitShutdown_setVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_upperLimitShutdown_setVal.Location = New System.Drawing.Point(405, 8)
        Me.Label_unit_upperLimitShutdown_setVal.Name = "Label_unit_upperLimitShutdown_setVal"
        Me.Label_unit_upperLimitShutdown_setVal.Size = New System.Drawing.Size(35, 20)
        Me.Label_unit_upperLimitShutdown_setVal.Text = "°C"
        '
        'Label_value_upperLimitShutdown_setVal
        '
        Me.Label_value_upperLimitShutdown_setVal.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_upperLimitShutdown_setVal.Location = New System.Drawing.Point(445, 8)
        Me.Label_value_upperLimitShutdown_setVal.Name = "Label_value_upperLimitShutdown_setVal"
        Me.Label_value_upperLimitShutdown_setVal.Size = New System.Drawing.Size(220, 20)
        Me.Label_value_upperLimitShutdown_setVal.Text = "0°C(32°F)"
        '
        'Label_range_upperLimitShutdown_setVal
        '
        Me.Label_range_upperLimitShutdown_setVal.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_upperLimitShutdown_setVal.Location = New System.Drawing.Point(670, 8)
        Me.Label_range_upperLimitShutdown_setVal.Name = "Label_range_upperLimitShutdown_setVal"
        Me.Label_range_upperLimitShutdown_setVal.Size = New System.Drawing.Size(95, 20)
        Me.Label_range_upperLimitShutdown_setVal.Text = "(0-1000)°C"
        '
        'Label_name_upperLimitShutdownDelay
        '
        Me.Label_name_upperLimitShutdownDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_upperLimitShutdownDelay.Location = New System.Drawing.Point(10, 43)
        Me.Label_name_upperLimitShutdownDelay.Name = "Label_name_upperLimitShutdownDelay"
        Me.Label_name_upperLimitShutdownDelay.Size = New System.Drawing.Size(90, 20)
        Me.Label_name_upperLimitShutdownDelay.Text = ""
        '
        'TrackBar_upperLimitShutdownDelay
        '
        Me.TrackBar_upperLimitShutdownDelay.AutoSize = False
        Me.TrackBar_upperLimitShutdownDelay.LargeChange = 1
        Me.TrackBar_upperLimitShutdownDelay.Location = New System.Drawing.Point(100, 40)
        Me.TrackBar_upperLimitShutdownDelay.Maximum = 3600
        Me.TrackBar_upperLimitShutdownDelay.Name = "TrackBar_upperLimitShutdownDelay"
        Me.TrackBar_upperLimitShutdownDelay.Size = New System.Drawing.Size(220, 25)
        Me.TrackBar_upperLimitShutdownDelay.TabIndex = 16
        Me.TrackBar_upperLimitShutdownDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_upperLimitShutdownDelay
        '
        Me.NumericUpDown_upperLimitShutdownDelay.Location = New System.Drawing.Point(330, 41)
        Me.NumericUpDown_upperLimitShutdownDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_upperLimitShutdownDelay.Name = "NumericUpDown_upperLimitShutdownDelay"
        Me.NumericUpDown_upperLimitShutdownDelay.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_upperLimitShutdownDelay.TabIndex = 17
        '
        'Label_unit_upperLimitShutdownDelay
        '
        Me.Label_unit_upperLimitShutdownDelay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_upperLimitShutdownDelay.Location = New System.Drawing.Point(405, 43)
        Me.Label_unit_upperLimitShutdownDelay.Name = "Label_unit_upperLimitShutdownDelay"
        Me.Label_unit_upperLimitShutdownDelay.Size = New System.Drawing.Size(35, 20)
        Me.Label_unit_upperLimitShutdownDelay.Text = "s"
        '
        'Label_value_upperLimitShutdownDelay
        '
        Me.Label_value_upperLimitShutdownDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_upperLimitShutdownDelay.Location = New System.Drawing.Point(445, 43)
        Me.Label_value_upperLimitShutdownDelay.Name = "Label_value_upperLimitShutdownDelay"
        Me.Label_value_upperLimitShutdownDelay.Size = New System.Drawing.Size(220, 20)
        Me.Label_value_upperLimitShutdownDelay.Text = "0s"
        '
        'Label_range_upperLimitShutdownDelay
        '
        Me.Label_range_upperLimitShutdownDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_upperLimitShutdownDelay.Location = New System.Drawing.Point(670, 43)
        Me.Label_range_upperLimitShutdownDelay.Name = "Label_range_upperLimitShutdownDelay"
        Me.Label_range_upperLimitShutdownDelay.Size = New System.Drawing.Size(95, 20)
        Me.Label_range_upperLimitShutdownDelay.Text = "(0-3600)s"
        '
        'Frm_ECU_WaterTemp
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(850, 400)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_ECU_WaterTemp"
        Me.Text = "Frm_ECU_WaterTemp"
        CType(Me.TrackBar_upperLimitWarn_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_upperLimitWarn_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_upperLimitWarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_upperLimitWarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_upperLimitWarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_upperLimitWarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_upperLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_upperLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_upperLimitShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_upperLimitShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel_upperLimitWarn.ResumeLayout(False)
        Me.Panel_upperLimitWarn.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel_upperLimitShutdown.ResumeLayout(False)
        Me.Panel_upperLimitShutdown.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_upperLimitWarn As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_upperLimitWarn As System.Windows.Forms.Panel
    Friend WithEvents Label_name_upperLimitWarn_setVal As System.Windows.Forms.Label
    Friend WithEvents TrackBar_upperLimitWarn_setVal As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_upperLimitWarn_setVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_upperLimitWarn_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_value_upperLimitWarn_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_range_upperLimitWarn_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_name_upperLimitWarnReturn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_upperLimitWarnReturn As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_upperLimitWarnReturn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_upperLimitWarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_value_upperLimitWarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_range_upperLimitWarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_name_upperLimitWarnDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_upperLimitWarnDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_upperLimitWarnDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_upperLimitWarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_value_upperLimitWarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_upperLimitWarnDelay As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_upperLimitShutdown As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_upperLimitShutdown As System.Windows.Forms.Panel
    Friend WithEvents Label_name_upperLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents TrackBar_upperLimitShutdown_setVal As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_upperLimitShutdown_setVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_upperLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_value_upperLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_range_upperLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_name_upperLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_upperLimitShutdownDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_upperLimitShutdownDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_upperLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_value_upperLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_upperLimitShutdownDelay As System.Windows.Forms.Label
End Class
