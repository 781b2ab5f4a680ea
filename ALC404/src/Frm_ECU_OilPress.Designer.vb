<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ECU_OilPress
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
        Me.CheckBox_lowerLimitWarn = New System.Windows.Forms.CheckBox
        Me.Panel_lowerLimitWarn = New System.Windows.Forms.Panel
        Me.Label_name_lowerLimitWarn_setVal = New System.Windows.Forms.Label
        Me.TrackBar_lowerLimitWarn_setVal = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_lowerLimitWarn_setVal = New System.Windows.Forms.NumericUpDown
        Me.Label_unit_lowerLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_value_lowerLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_range_lowerLimitWarn_setVal = New System.Windows.Forms.Label
        Me.Label_name_lowerLimitWarnReturn = New System.Windows.Forms.Label
        Me.TrackBar_lowerLimitWarnReturn = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_lowerLimitWarnReturn = New System.Windows.Forms.NumericUpDown
        Me.Label_unit_lowerLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_value_lowerLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_range_lowerLimitWarnReturn = New System.Windows.Forms.Label
        Me.Label_name_lowerLimitWarnDelay = New System.Windows.Forms.Label
        Me.TrackBar_lowerLimitWarnDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_lowerLimitWarnDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_unit_lowerLimitWarnDelay = New System.Windows.Forms.Label
        Me.Label_value_lowerLimitWarnDelay = New System.Windows.Forms.Label
        Me.Label_range_lowerLimitWarnDelay = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox_lowerLimitShutdown = New System.Windows.Forms.CheckBox
        Me.Panel_lowerLimitShutdown = New System.Windows.Forms.Panel
        Me.Label_name_lowerLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.TrackBar_lowerLimitShutdown_setVal = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_lowerLimitShutdown_setVal = New System.Windows.Forms.NumericUpDown
        Me.Label_unit_lowerLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.Label_value_lowerLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.Label_range_lowerLimitShutdown_setVal = New System.Windows.Forms.Label
        Me.Label_name_lowerLimitShutdownDelay = New System.Windows.Forms.Label
        Me.TrackBar_lowerLimitShutdownDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_lowerLimitShutdownDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_unit_lowerLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_value_lowerLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Label_range_lowerLimitShutdownDelay = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel_lowerLimitWarn.SuspendLayout()
        CType(Me.TrackBar_lowerLimitWarn_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowerLimitWarn_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lowerLimitWarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowerLimitWarnReturn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lowerLimitWarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowerLimitWarnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel_lowerLimitShutdown.SuspendLayout()
        CType(Me.TrackBar_lowerLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowerLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_lowerLimitShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_lowerLimitShutdownDelay, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupBox2.Controls.Add(Me.CheckBox_lowerLimitWarn)
        Me.GroupBox2.Controls.Add(Me.Panel_lowerLimitWarn)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(15, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(780, 165)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'CheckBox_lowerLimitWarn
        '
        Me.CheckBox_lowerLimitWarn.AutoSize = True
        Me.CheckBox_lowerLimitWarn.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_lowerLimitWarn.Location = New System.Drawing.Point(15, 22)
        Me.CheckBox_lowerLimitWarn.Name = "CheckBox_lowerLimitWarn"
        Me.CheckBox_lowerLimitWarn.Size = New System.Drawing.Size(120, 21)
        Me.CheckBox_lowerLimitWarn.TabIndex = 3
        Me.CheckBox_lowerLimitWarn.Text = ""
        Me.CheckBox_lowerLimitWarn.UseVisualStyleBackColor = True
        '
        'Panel_lowerLimitWarn
        '
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_name_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.TrackBar_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.NumericUpDown_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_unit_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_value_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_range_lowerLimitWarn_setVal)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_name_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.TrackBar_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.NumericUpDown_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_unit_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_value_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_range_lowerLimitWarnReturn)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_name_lowerLimitWarnDelay)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.TrackBar_lowerLimitWarnDelay)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.NumericUpDown_lowerLimitWarnDelay)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_unit_lowerLimitWarnDelay)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_value_lowerLimitWarnDelay)
        Me.Panel_lowerLimitWarn.Controls.Add(Me.Label_range_lowerLimitWarnDelay)
        Me.Panel_lowerLimitWarn.Location = New System.Drawing.Point(6, 50)
        Me.Panel_lowerLimitWarn.Name = "Panel_lowerLimitWarn"
        Me.Panel_lowerLimitWarn.Size = New System.Drawing.Size(768, 110)
        Me.Panel_lowerLimitWarn.TabIndex = 4
        '
        'Label_name_lowerLimitWarn_setVal
        '
        Me.Label_name_lowerLimitWarn_setVal.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowerLimitWarn_setVal.Location = New System.Drawing.Point(10, 8)
        Me.Label_name_lowerLimitWarn_setVal.Name = "Label_name_lowerLimitWarn_setVal"
        Me.Label_name_lowerLimitWarn_setVal.Size = New System.Drawing.Size(90, 20)
        Me.Label_name_lowerLimitWarn_setVal.Text = ""
        '
        'TrackBar_lowerLimitWarn_setVal
        '
        Me.TrackBar_lowerLimitWarn_setVal.AutoSize = False
        Me.TrackBar_lowerLimitWarn_setVal.LargeChange = 1
        Me.TrackBar_lowerLimitWarn_setVal.Location = New System.Drawing.Point(100, 5)
        Me.TrackBar_lowerLimitWarn_setVal.Maximum = 1000
        Me.TrackBar_lowerLimitWarn_setVal.Name = "TrackBar_lowerLimitWarn_setVal"
        Me.TrackBar_lowerLimitWarn_setVal.Size = New System.Drawing.Size(220, 25)
        Me.TrackBar_lowerLimitWarn_setVal.TabIndex = 5
        Me.TrackBar_lowerLimitWarn_setVal.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_lowerLimitWarn_setVal
        '
        Me.NumericUpDown_lowerLimitWarn_setVal.Location = New System.Drawing.Point(330, 6)
        Me.NumericUpDown_lowerLimitWarn_setVal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_lowerLimitWarn_setVal.Name = "NumericUpDown_lowerLimitWarn_setVal"
        Me.NumericUpDown_lowerLimitWarn_setVal.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_lowerLimitWarn_setVal.TabIndex = 6
        '
        'Label_unit_lowerLimitWarn_setVal
        '
        Me.Label_unit_lowerLimitWarn_setVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowerLimitWarn_setVal.Location = New System.Drawing.Point(405, 8)
        Me.Label_unit_lowerLimitWarn_setVal.Name = "Label_unit_lowerLimitWarn_setVal"
        Me.Label_unit_lowerLimitWarn_setVal.Size = New System.Drawing.Size(35, 20)
        Me.Label_unit_lowerLimitWarn_setVal.Text = "kPa"
        '
        'Label_value_lowerLimitWarn_setVal
        '
        Me.Label_value_lowerLimitWarn_setVal.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowerLimitWarn_setVal.Location = New System.Drawing.Point(445, 8)
        Me.Label_value_lowerLimitWarn_setVal.Name = "Label_value_lowerLimitWarn_setVal"
        Me.Label_value_lowerLimitWarn_setVal.Size = New System.Drawing.Size(220, 20)
        Me.Label_value_lowerLimitWarn_setVal.Text = "0kPa(0.00Psi,0.00Bar)"
        '
        'Label_range_lowerLimitWarn_setVal
        '
        Me.Label_range_lowerLimitWarn_setVal.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowerLimitWarn_setVal.Location = New System.Drawing.Point(670, 8)
        Me.Label_range_lowerLimitWarn_setVal.Name = "Label_range_lowerLimitWarn_setVal"
        Me.Label_range_lowerLimitWarn_setVal.Size = New System.Drawing.Size(95, 20)
        Me.Label_range_lowerLimitWarn_setVal.Text = "(0-1000)kPa"
        '
        'Label_name_lowerLimitWarnReturn
        '
        Me.Label_name_lowerLimitWarnReturn.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowerLimitWarnReturn.Location = New System.Drawing.Point(10, 43)
        Me.Label_name_lowerLimitWarnReturn.Name = "Label_name_lowerLimitWarnReturn"
        Me.Label_name_lowerLimitWarnReturn.Size = New System.Drawing.Size(90, 20)
        Me.Label_name_lowerLimitWarnReturn.Text = ""
        '
        'TrackBar_lowerLimitWarnReturn
        '
        Me.TrackBar_lowerLimitWarnReturn.AutoSize = False
        Me.TrackBar_lowerLimitWarnReturn.LargeChange = 1
        Me.TrackBar_lowerLimitWarnReturn.Location = New System.Drawing.Point(100, 40)
        Me.TrackBar_lowerLimitWarnReturn.Maximum = 1000
        Me.TrackBar_lowerLimitWarnReturn.Name = "TrackBar_lowerLimitWarnReturn"
        Me.TrackBar_lowerLimitWarnReturn.Size = New System.Drawing.Size(220, 25)
        Me.TrackBar_lowerLimitWarnReturn.TabIndex = 7
        Me.TrackBar_lowerLimitWarnReturn.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_lowerLimitWarnReturn
        '
        Me.NumericUpDown_lowerLimitWarnReturn.Location = New System.Drawing.Point(330, 41)
        Me.NumericUpDown_lowerLimitWarnReturn.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_lowerLimitWarnReturn.Name = "NumericUpDown_lowerLimitWarnReturn"
        Me.NumericUpDown_lowerLimitWarnReturn.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_lowerLimitWarnReturn.TabIndex = 8
        '
        'Label_unit_lowerLimitWarnReturn
        '
        Me.Label_unit_lowerLimitWarnReturn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowerLimitWarnReturn.Location = New System.Drawing.Point(405, 43)
        Me.Label_unit_lowerLimitWarnReturn.Name = "Label_unit_lowerLimitWarnReturn"
        Me.Label_unit_lowerLimitWarnReturn.Size = New System.Drawing.Size(35, 20)
        Me.Label_unit_lowerLimitWarnReturn.Text = "kPa"
        '
        'Label_value_lowerLimitWarnReturn
        '
        Me.Label_value_lowerLimitWarnReturn.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowerLimitWarnReturn.Location = New System.Drawing.Point(445, 43)
        Me.Label_value_lowerLimitWarnReturn.Name = "Label_value_lowerLimitWarnReturn"
        Me.Label_value_lowerLimitWarnReturn.Size = New System.Drawing.Size(220, 20)
        Me.Label_value_lowerLimitWarnReturn.Text = "0kPa(0.00Psi,0.00Bar)"
        '
        'Label_range_lowerLimitWarnReturn
        '
        Me.Label_range_lowerLimitWarnReturn.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowerLimitWarnReturn.Location = New System.Drawing.Point(670, 43)
        Me.Label_range_lowerLimitWarnReturn.Name = "Label_range_lowerLimitWarnReturn"
        Me.Label_range_lowerLimitWarnReturn.Size = New System.Drawing.Size(95, 20)
        Me.Label_range_lowerLimitWarnReturn.Text = "(0-1000)kPa"
        '
        'Label_name_lowerLimitWarnDelay
        '
        Me.Label_name_lowerLimitWarnDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowerLimitWarnDelay.Location = New System.Drawing.Point(10, 78)
        Me.Label_name_lowerLimitWarnDelay.Name = "Label_name_lowerLimitWarnDelay"
        Me.Label_name_lowerLimitWarnDelay.Size = New System.Drawing.Size(90, 20)
        Me.Label_name_lowerLimitWarnDelay.Text = ""
        '
        'TrackBar_lowerLimitWarnDelay
        '
        Me.TrackBar_lowerLimitWarnDelay.AutoSize = False
        Me.TrackBar_lowerLimitWarnDelay.LargeChange = 1
        Me.TrackBar_lowerLimitWarnDelay.Location = New System.Drawing.Point(100, 75)
        Me.TrackBar_lowerLimitWarnDelay.Maximum = 3600
        Me.TrackBar_lowerLimitWarnDelay.Name = "TrackBar_lowerLimitWarnDelay"
        Me.TrackBar_lowerLimitWarnDelay.Size = New System.Drawing.Size(220, 25)
        Me.TrackBar_lowerLimitWarnDelay.TabIndex = 9
        Me.TrackBar_lowerLimitWarnDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_lowerLimitWarnDelay
        '
        Me.NumericUpDown_lowerLimitWarnDelay.Location = New System.Drawing.Point(330, 76)
        Me.NumericUpDown_lowerLimitWarnDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_lowerLimitWarnDelay.Name = "NumericUpDown_lowerLimitWarnDelay"
        Me.NumericUpDown_lowerLimitWarnDelay.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_lowerLimitWarnDelay.TabIndex = 10
        '
        'Label_unit_lowerLimitWarnDelay
        '
        Me.Label_unit_lowerLimitWarnDelay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowerLimitWarnDelay.Location = New System.Drawing.Point(405, 78)
        Me.Label_unit_lowerLimitWarnDelay.Name = "Label_unit_lowerLimitWarnDelay"
        Me.Label_unit_lowerLimitWarnDelay.Size = New System.Drawing.Size(35, 20)
        Me.Label_unit_lowerLimitWarnDelay.Text = "s"
        '
        'Label_value_lowerLimitWarnDelay
        '
        Me.Label_value_lowerLimitWarnDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowerLimitWarnDelay.Location = New System.Drawing.Point(445, 78)
        Me.Label_value_lowerLimitWarnDelay.Name = "Label_value_lowerLimitWarnDelay"
        Me.Label_value_lowerLimitWarnDelay.Size = New System.Drawing.Size(220, 20)
        Me.Label_value_lowerLimitWarnDelay.Text = "0s"
        '
        'Label_range_lowerLimitWarnDelay
        '
        Me.Label_range_lowerLimitWarnDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowerLimitWarnDelay.Location = New System.Drawing.Point(670, 78)
        Me.Label_range_lowerLimitWarnDelay.Name = "Label_range_lowerLimitWarnDelay"
        Me.Label_range_lowerLimitWarnDelay.Size = New System.Drawing.Size(95, 20)
        Me.Label_range_lowerLimitWarnDelay.Text = "(0-3600)s"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox_lowerLimitShutdown)
        Me.GroupBox3.Controls.Add(Me.Panel_lowerLimitShutdown)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(15, 210)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(780, 130)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        '
        'CheckBox_lowerLimitShutdown
        '
        Me.CheckBox_lowerLimitShutdown.AutoSize = True
        Me.CheckBox_lowerLimitShutdown.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_lowerLimitShutdown.Location = New System.Drawing.Point(15, 22)
        Me.CheckBox_lowerLimitShutdown.Name = "CheckBox_lowerLimitShutdown"
        Me.CheckBox_lowerLimitShutdown.Size = New System.Drawing.Size(120, 21)
        Me.CheckBox_lowerLimitShutdown.TabIndex = 12
        Me.CheckBox_lowerLimitShutdown.Text = ""
        Me.CheckBox_lowerLimitShutdown.UseVisualStyleBackColor = True
        '
        'Panel_lowerLimitShutdown
        '
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_name_lowerLimitShutdown_setVal)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.TrackBar_lowerLimitShutdown_setVal)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.NumericUpDown_lowerLimitShutdown_setVal)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_unit_lowerLimitShutdown_setVal)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_value_lowerLimitShutdown_setVal)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_range_lowerLimitShutdown_setVal)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_name_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.TrackBar_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.NumericUpDown_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_unit_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_value_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Controls.Add(Me.Label_range_lowerLimitShutdownDelay)
        Me.Panel_lowerLimitShutdown.Location = New System.Drawing.Point(6, 50)
        Me.Panel_lowerLimitShutdown.Name = "Panel_lowerLimitShutdown"
        Me.Panel_lowerLimitShutdown.Size = New System.Drawing.Size(768, 75)
        Me.Panel_lowerLimitShutdown.TabIndex = 13
        '
        'Label_name_lowerLimitShutdown_setVal
        '
        Me.Label_name_lowerLimitShutdown_setVal.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowerLimitShutdown_setVal.Location = New System.Drawing.Point(10, 8)
        Me.Label_name_lowerLimitShutdown_setVal.Name = "Label_name_lowerLimitShutdown_setVal"
        Me.Label_name_lowerLimitShutdown_setVal.Size = New System.Drawing.Size(90, 20)
        Me.Label_name_lowerLimitShutdown_setVal.Text = ""
        '
        'TrackBar_lowerLimitShutdown_setVal
        '
        Me.TrackBar_lowerLimitShutdown_setVal.AutoSize = False
        Me.TrackBar_lowerLimitShutdown_setVal.LargeChange = 1
        Me.TrackBar_lowerLimitShutdown_setVal.Location = New System.Drawing.Point(100, 5)
        Me.TrackBar_lowerLimitShutdown_setVal.Maximum = 1000
        Me.TrackBar_lowerLimitShutdown_setVal.Name = "TrackBar_lowerLimitShutdown_setVal"
        Me.TrackBar_lowerLimitShutdown_setVal.Size = New System.Drawing.Size(220, 25)
        Me.TrackBar_lowerLimitShutdown_setVal.TabIndex = 14
        Me.TrackBar_lowerLimitShutdown_setVal.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_lowerLimitShutdown_setVal
        '
        Me.NumericUpDown_lowerLimitShutdown_setVal.Location = New System.Drawing.Point(330, 6)
        Me.NumericUpDown_lowerLimitShutdown_setVal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_lowerLimitShutdown_setVal.Name = "NumericUpDown_lowerLimitShutdown_setVal"
        Me.NumericUpDown_lowerLimitShutdown_setVal.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_lowerLimitShutdown_setVal.TabIndex = 15
        '
        'Label_unit_lowerLimitShutdown_setVal
        '
        Me.Label_unit_lowerLimitShutdown_setVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowerLimitShutdown_setVal.Location = New System.Drawing.Point(405, 8)
        Me.Label_unit_lowerLimitShutdown_setVal.Name = "Label_unit_lowerLimitShutdown_setVal"
        Me.Label_unit_lowerLimitShutdown_setVal.Size = New System.Drawing.Size(35, 20)
        Me.Label_unit_lowerLimitShutdown_setVal.Text = "kPa"
        '
        'Label_value_lowerLimitShutdown_setVal
        '
        Me.Label_value_lowerLimitShutdown_setVal.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowerLimitShutdown_setVal.Location = New System.Drawing.Point(445, 8)
        Me.Label_value_lowerLimitShutdown_setVal.Name = "Label_value_lowerLimitShutdown_setVal"
        Me.Label_value_lowerLimitShutdown_setVal.Size = New System.Drawing.Size(220, 20)
        Me.Label_value_lowerLimitShutdown_setVal.Text = "0kPa(0.00Psi,0.00Bar)"
        '
        'Label_range_lowerLimitShutdown_setVal
        '
        Me.Label_range_lowerLimitShutdown_setVal.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowerLimitShutdown_setVal.Location = New System.Drawing.Point(670, 8)
        Me.Label_range_lowerLimitShutdown_setVal.Name = "Label_range_lowerLimitShutdown_setVal"
        Me.Label_range_lowerLimitShutdown_setVal.Size = New System.Drawing.Size(95, 20)
        Me.Label_range_lowerLimitShutdown_setVal.Text = "(0-1000)kPa"
        '
        'Label_name_lowerLimitShutdownDelay
        '
        Me.Label_name_lowerLimitShutdownDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_lowerLimitShutdownDelay.Location = New System.Drawing.Point(10, 43)
        Me.Label_name_lowerLimitShutdownDelay.Name = "Label_name_lowerLimitShutdownDelay"
        Me.Label_name_lowerLimitShutdownDelay.Size = New System.Drawing.Size(90, 20)
        Me.Label_name_lowerLimitShutdownDelay.Text = ""
        '
        'TrackBar_lowerLimitShutdownDelay
        '
        Me.TrackBar_lowerLimitShutdownDelay.AutoSize = False
        Me.TrackBar_lowerLimitShutdownDelay.LargeChange = 1
        Me.TrackBar_lowerLimitShutdownDelay.Location = New System.Drawing.Point(100, 40)
        Me.TrackBar_lowerLimitShutdownDelay.Maximum = 3600
        Me.TrackBar_lowerLimitShutdownDelay.Name = "TrackBar_lowerLimitShutdownDelay"
        Me.TrackBar_lowerLimitShutdownDelay.Size = New System.Drawing.Size(220, 25)
        Me.TrackBar_lowerLimitShutdownDelay.TabIndex = 16
        Me.TrackBar_lowerLimitShutdownDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_lowerLimitShutdownDelay
        '
        Me.NumericUpDown_lowerLimitShutdownDelay.Location = New System.Drawing.Point(330, 41)
        Me.NumericUpDown_lowerLimitShutdownDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_lowerLimitShutdownDelay.Name = "NumericUpDown_lowerLimitShutdownDelay"
        Me.NumericUpDown_lowerLimitShutdownDelay.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_lowerLimitShutdownDelay.TabIndex = 17
        '
        'Label_unit_lowerLimitShutdownDelay
        '
        Me.Label_unit_lowerLimitShutdownDelay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_lowerLimitShutdownDelay.Location = New System.Drawing.Point(405, 43)
        Me.Label_unit_lowerLimitShutdownDelay.Name = "Label_unit_lowerLimitShutdownDelay"
        Me.Label_unit_lowerLimitShutdownDelay.Size = New System.Drawing.Size(35, 20)
        Me.Label_unit_lowerLimitShutdownDelay.Text = "s"
        '
        'Label_value_lowerLimitShutdownDelay
        '
        Me.Label_value_lowerLimitShutdownDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_lowerLimitShutdownDelay.Location = New System.Drawing.Point(445, 43)
        Me.Label_value_lowerLimitShutdownDelay.Name = "Label_value_lowerLimitShutdownDelay"
        Me.Label_value_lowerLimitShutdownDelay.Size = New System.Drawing.Size(220, 20)
        Me.Label_value_lowerLimitShutdownDelay.Text = "0s"
        '
        'Label_range_lowerLimitShutdownDelay
        '
        Me.Label_range_lowerLimitShutdownDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_lowerLimitShutdownDelay.Location = New System.Drawing.Point(670, 43)
        Me.Label_range_lowerLimitShutdownDelay.Name = "Label_range_lowerLimitShutdownDelay"
        Me.Label_range_lowerLimitShutdownDelay.Size = New System.Drawing.Size(95, 20)
        Me.Label_range_lowerLimitShutdownDelay.Text = "(0-3600)s"
        '
        'Frm_ECU_OilPress
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(850, 400)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_ECU_OilPress"
        Me.Text = "Frm_ECU_OilPress"
        CType(Me.TrackBar_lowerLimitWarn_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowerLimitWarn_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowerLimitWarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowerLimitWarnReturn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowerLimitWarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowerLimitWarnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowerLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowerLimitShutdown_setVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_lowerLimitShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_lowerLimitShutdownDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel_lowerLimitWarn.ResumeLayout(False)
        Me.Panel_lowerLimitWarn.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel_lowerLimitShutdown.ResumeLayout(False)
        Me.Panel_lowerLimitShutdown.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_lowerLimitWarn As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_lowerLimitWarn As System.Windows.Forms.Panel
    Friend WithEvents Label_name_lowerLimitWarn_setVal As System.Windows.Forms.Label
    Friend WithEvents TrackBar_lowerLimitWarn_setVal As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_lowerLimitWarn_setVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_lowerLimitWarn_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_value_lowerLimitWarn_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_range_lowerLimitWarn_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_name_lowerLimitWarnReturn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_lowerLimitWarnReturn As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_lowerLimitWarnReturn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_lowerLimitWarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_value_lowerLimitWarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_range_lowerLimitWarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_name_lowerLimitWarnDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_lowerLimitWarnDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_lowerLimitWarnDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_lowerLimitWarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_value_lowerLimitWarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_lowerLimitWarnDelay As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_lowerLimitShutdown As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_lowerLimitShutdown As System.Windows.Forms.Panel
    Friend WithEvents Label_name_lowerLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents TrackBar_lowerLimitShutdown_setVal As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_lowerLimitShutdown_setVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_lowerLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_value_lowerLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_range_lowerLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_name_lowerLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_lowerLimitShutdownDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_lowerLimitShutdownDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_unit_lowerLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_value_lowerLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_lowerLimitShutdownDelay As System.Windows.Forms.Label
End Class
