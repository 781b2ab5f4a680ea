<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_TimerStart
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
        Me.GroupBox_schedule = New System.Windows.Forms.GroupBox
        Me.CheckBox_SMS = New System.Windows.Forms.CheckBox
        Me.Label_name_mode = New System.Windows.Forms.Label
        Me.ComboBox_mode = New System.Windows.Forms.ComboBox
        Me.Label_name_week = New System.Windows.Forms.Label
        Me.ComboBox_week = New System.Windows.Forms.ComboBox
        Me.Panel_monthDay = New System.Windows.Forms.Panel
        Me.Label_name_monthDay = New System.Windows.Forms.Label
        Me.TrackBar_monthDay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_monthDay = New System.Windows.Forms.NumericUpDown
        Me.Label_value_monthDay = New System.Windows.Forms.Label
        Me.Label_range_monthDay = New System.Windows.Forms.Label
        Me.Panel_startTime = New System.Windows.Forms.Panel
        Me.Label_name_startTime = New System.Windows.Forms.Label
        Me.TrackBar_startTime = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_startTime = New System.Windows.Forms.NumericUpDown
        Me.Label_value_startTime = New System.Windows.Forms.Label
        Me.Label_range_startTime = New System.Windows.Forms.Label
        Me.Panel_runTime = New System.Windows.Forms.Panel
        Me.Label_name_runTime = New System.Windows.Forms.Label
        Me.TrackBar_runTime = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_runTime = New System.Windows.Forms.NumericUpDown
        Me.Label_value_runTime = New System.Windows.Forms.Label
        Me.Label_range_runTime = New System.Windows.Forms.Label
        Me.GroupBox_custom = New System.Windows.Forms.GroupBox
        Me.Panel_custom = New System.Windows.Forms.Panel
        Me.Label_name_customDay = New System.Windows.Forms.Label
        Me.Label_name_customStart = New System.Windows.Forms.Label
        Me.Label_name_customRun = New System.Windows.Forms.Label
        Me.GroupBox_schedule.SuspendLayout()
        Me.Panel_monthDay.SuspendLayout()
        Me.Panel_startTime.SuspendLayout()
        Me.Panel_runTime.SuspendLayout()
        Me.GroupBox_custom.SuspendLayout()
        Me.Panel_custom.SuspendLayout()
        CType(Me.TrackBar_monthDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_monthDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_startTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_startTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_runTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_runTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox_schedule
        '
        Me.GroupBox_schedule.Controls.Add(Me.CheckBox_SMS)
        Me.GroupBox_schedule.Controls.Add(Me.Label_name_mode)
        Me.GroupBox_schedule.Controls.Add(Me.ComboBox_mode)
        Me.GroupBox_schedule.Controls.Add(Me.Label_name_week)
        Me.GroupBox_schedule.Controls.Add(Me.ComboBox_week)
        Me.GroupBox_schedule.Controls.Add(Me.Panel_monthDay)
        Me.GroupBox_schedule.Controls.Add(Me.Panel_startTime)
        Me.GroupBox_schedule.Controls.Add(Me.Panel_runTime)
        Me.GroupBox_schedule.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_schedule.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox_schedule.Name = "GroupBox_schedule"
        Me.GroupBox_schedule.Size = New System.Drawing.Size(680, 205)
        Me.GroupBox_schedule.TabIndex = 0
        Me.GroupBox_schedule.TabStop = False
        '
        'CheckBox_SMS
        '
        Me.CheckBox_SMS.AutoSize = True
        Me.CheckBox_SMS.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_SMS.Location = New System.Drawing.Point(15, 20)
        Me.CheckBox_SMS.Name = "CheckBox_SMS"
        Me.CheckBox_SMS.TabIndex = 0
        Me.CheckBox_SMS.UseVisualStyleBackColor = True
        '
        'Label_name_mode
        '
        Me.Label_name_mode.ForeColor = System.Drawing.Color.Black
        Me.Label_name_mode.Location = New System.Drawing.Point(15, 49)
        Me.Label_name_mode.Name = "Label_name_mode"
        Me.Label_name_mode.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_mode.TabIndex = 1
        '
        'ComboBox_mode
        '
        Me.ComboBox_mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_mode.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_mode.FormattingEnabled = True
        Me.ComboBox_mode.Location = New System.Drawing.Point(170, 45)
        Me.ComboBox_mode.Name = "ComboBox_mode"
        Me.ComboBox_mode.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox_mode.TabIndex = 2
        '
        'Label_name_week
        '
        Me.Label_name_week.ForeColor = System.Drawing.Color.Black
        Me.Label_name_week.Location = New System.Drawing.Point(15, 77)
        Me.Label_name_week.Name = "Label_name_week"
        Me.Label_name_week.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_week.TabIndex = 3
        '
        'ComboBox_week
        '
        Me.ComboBox_week.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_week.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_week.FormattingEnabled = True
        Me.ComboBox_week.Location = New System.Drawing.Point(170, 73)
        Me.ComboBox_week.Name = "ComboBox_week"
        Me.ComboBox_week.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox_week.TabIndex = 4
        '
        'Panel_monthDay
        '
        Me.Panel_monthDay.Controls.Add(Me.Label_name_monthDay)
        Me.Panel_monthDay.Controls.Add(Me.TrackBar_monthDay)
        Me.Panel_monthDay.Controls.Add(Me.NumericUpDown_monthDay)
        Me.Panel_monthDay.Controls.Add(Me.Label_value_monthDay)
        Me.Panel_monthDay.Controls.Add(Me.Label_range_monthDay)
        Me.Panel_monthDay.ForeColor = System.Drawing.Color.Black
        Me.Panel_monthDay.Location = New System.Drawing.Point(10, 100)
        Me.Panel_monthDay.Name = "Panel_monthDay"
        Me.Panel_monthDay.Size = New System.Drawing.Size(660, 30)
        Me.Panel_monthDay.TabIndex = 5
        '
        'Label_name_monthDay
        '
        Me.Label_name_monthDay.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_monthDay.Name = "Label_name_monthDay"
        Me.Label_name_monthDay.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_monthDay.TabIndex = 0
        '
        'TrackBar_monthDay
        '
        Me.TrackBar_monthDay.AutoSize = False
        Me.TrackBar_monthDay.LargeChange = 1
        Me.TrackBar_monthDay.Maximum = 31
        Me.TrackBar_monthDay.Minimum = 1
        Me.TrackBar_monthDay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_monthDay.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_monthDay.Name = "TrackBar_monthDay"
        Me.TrackBar_monthDay.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_monthDay.TabIndex = 1
        '
        'NumericUpDown_monthDay
        '
        Me.NumericUpDown_monthDay.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown_monthDay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_monthDay.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_monthDay.Name = "NumericUpDown_monthDay"
        Me.NumericUpDown_monthDay.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_monthDay.TabIndex = 2
        '
        'Label_value_monthDay
        '
        Me.Label_value_monthDay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_monthDay.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_monthDay.Name = "Label_value_monthDay"
        Me.Label_value_monthDay.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_monthDay.TabIndex = 3
        '
        'Label_range_monthDay
        '
        Me.Label_range_monthDay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_monthDay.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_monthDay.Name = "Label_range_monthDay"
        Me.Label_range_monthDay.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_monthDay.TabIndex = 4
        Me.Label_range_monthDay.Text = "(1-31)"
        '
        'Panel_startTime
        '
        Me.Panel_startTime.Controls.Add(Me.Label_name_startTime)
        Me.Panel_startTime.Controls.Add(Me.TrackBar_startTime)
        Me.Panel_startTime.Controls.Add(Me.NumericUpDown_startTime)
        Me.Panel_startTime.Controls.Add(Me.Label_value_startTime)
        Me.Panel_startTime.Controls.Add(Me.Label_range_startTime)
        Me.Panel_startTime.ForeColor = System.Drawing.Color.Black
        Me.Panel_startTime.Location = New System.Drawing.Point(10, 130)
        Me.Panel_startTime.Name = "Panel_startTime"
        Me.Panel_startTime.Size = New System.Drawing.Size(660, 30)
        Me.Panel_startTime.TabIndex = 6
        '
        'Label_name_startTime
        '
        Me.Label_name_startTime.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_startTime.Name = "Label_name_startTime"
        Me.Label_name_startTime.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_startTime.TabIndex = 0
        '
        'TrackBar_startTime
        '
        Me.TrackBar_startTime.AutoSize = False
        Me.TrackBar_startTime.LargeChange = 1
        Me.TrackBar_startTime.Maximum = 1439
        Me.TrackBar_startTime.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_startTime.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_startTime.Name = "TrackBar_startTime"
        Me.TrackBar_startTime.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_startTime.TabIndex = 1
        '
        'NumericUpDown_startTime
        '
        Me.NumericUpDown_startTime.Maximum = New Decimal(New Integer() {1439, 0, 0, 0})
        Me.NumericUpDown_startTime.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_startTime.Name = "NumericUpDown_startTime"
        Me.NumericUpDown_startTime.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_startTime.TabIndex = 2
        '
        'Label_value_startTime
        '
        Me.Label_value_startTime.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_startTime.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_startTime.Name = "Label_value_startTime"
        Me.Label_value_startTime.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_startTime.TabIndex = 3
        '
        'Label_range_startTime
        '
        Me.Label_range_startTime.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_startTime.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_startTime.Name = "Label_range_startTime"
        Me.Label_range_startTime.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_startTime.TabIndex = 4
        Me.Label_range_startTime.Text = "(0-1439)min"
        '
        'Panel_runTime
        '
        Me.Panel_runTime.Controls.Add(Me.Label_name_runTime)
        Me.Panel_runTime.Controls.Add(Me.TrackBar_runTime)
        Me.Panel_runTime.Controls.Add(Me.NumericUpDown_runTime)
        Me.Panel_runTime.Controls.Add(Me.Label_value_runTime)
        Me.Panel_runTime.Controls.Add(Me.Label_range_runTime)
        Me.Panel_runTime.ForeColor = System.Drawing.Color.Black
        Me.Panel_runTime.Location = New System.Drawing.Point(10, 160)
        Me.Panel_runTime.Name = "Panel_runTime"
        Me.Panel_runTime.Size = New System.Drawing.Size(660, 30)
        Me.Panel_runTime.TabIndex = 7
        '
        'Label_name_runTime
        '
        Me.Label_name_runTime.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_runTime.Name = "Label_name_runTime"
        Me.Label_name_runTime.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_runTime.TabIndex = 0
        '
        'TrackBar_runTime
        '
        Me.TrackBar_runTime.AutoSize = False
        Me.TrackBar_runTime.LargeChange = 1
        Me.TrackBar_runTime.Maximum = 1440
        Me.TrackBar_runTime.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_runTime.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_runTime.Name = "TrackBar_runTime"
        Me.TrackBar_runTime.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_runTime.TabIndex = 1
        '
        'NumericUpDown_runTime
        '
        Me.NumericUpDown_runTime.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.NumericUpDown_runTime.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_runTime.Name = "NumericUpDown_runTime"
        Me.NumericUpDown_runTime.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_runTime.TabIndex = 2
        '
        'Label_value_runTime
        '
        Me.Label_value_runTime.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_runTime.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_runTime.Name = "Label_value_runTime"
        Me.Label_value_runTime.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_runTime.TabIndex = 3
        '
        'Label_range_runTime
        '
        Me.Label_range_runTime.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_runTime.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_runTime.Name = "Label_range_runTime"
        Me.Label_range_runTime.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_runTime.TabIndex = 4
        Me.Label_range_runTime.Text = "(0-1440)min"
        '
        'GroupBox_custom
        '
        Me.GroupBox_custom.Controls.Add(Me.Panel_custom)
        Me.GroupBox_custom.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_custom.Location = New System.Drawing.Point(10, 225)
        Me.GroupBox_custom.Name = "GroupBox_custom"
        Me.GroupBox_custom.Size = New System.Drawing.Size(440, 445)
        Me.GroupBox_custom.TabIndex = 1
        Me.GroupBox_custom.TabStop = False
        '
        'Panel_custom
        '
        Me.Panel_custom.Controls.Add(Me.Label_name_customDay)
        Me.Panel_custom.Controls.Add(Me.Label_name_customStart)
        Me.Panel_custom.Controls.Add(Me.Label_name_customRun)
        Me.Panel_custom.ForeColor = System.Drawing.Color.Black
        Me.Panel_custom.Location = New System.Drawing.Point(10, 20)
        Me.Panel_custom.Name = "Panel_custom"
        Me.Panel_custom.Size = New System.Drawing.Size(420, 415)
        Me.Panel_custom.TabIndex = 0
        '
        'Label_name_customDay
        '
        Me.Label_name_customDay.Location = New System.Drawing.Point(45, 2)
        Me.Label_name_customDay.Name = "Label_name_customDay"
        Me.Label_name_customDay.Size = New System.Drawing.Size(90, 16)
        Me.Label_name_customDay.TabIndex = 0
        '
        'Label_name_customStart
        '
        Me.Label_name_customStart.Location = New System.Drawing.Point(140, 2)
        Me.Label_name_customStart.Name = "Label_name_customStart"
        Me.Label_name_customStart.Size = New System.Drawing.Size(110, 16)
        Me.Label_name_customStart.TabIndex = 1
        '
        'Label_name_customRun
        '
        Me.Label_name_customRun.Location = New System.Drawing.Point(255, 2)
        Me.Label_name_customRun.Name = "Label_name_customRun"
        Me.Label_name_customRun.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_customRun.TabIndex = 2
        '
        'Frm_TimerStart
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 680)
        Me.Controls.Add(Me.GroupBox_schedule)
        Me.Controls.Add(Me.GroupBox_custom)
        Me.Name = "Frm_TimerStart"
        Me.Text = "Frm_TimerStart"
        Me.Panel_custom.ResumeLayout(False)
        Me.GroupBox_custom.ResumeLayout(False)
        Me.GroupBox_custom.PerformLayout()
        Me.Panel_runTime.ResumeLayout(False)
        Me.Panel_startTime.ResumeLayout(False)
        Me.Panel_monthDay.ResumeLayout(False)
        Me.GroupBox_schedule.ResumeLayout(False)
        Me.GroupBox_schedule.PerformLayout()
        CType(Me.TrackBar_monthDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_monthDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_startTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_startTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_runTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_runTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_schedule As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_SMS As System.Windows.Forms.CheckBox
    Friend WithEvents Label_name_mode As System.Windows.Forms.Label
    Friend WithEvents ComboBox_mode As System.Windows.Forms.ComboBox
    Friend WithEvents Label_name_week As System.Windows.Forms.Label
    Friend WithEvents ComboBox_week As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_monthDay As System.Windows.Forms.Panel
    Friend WithEvents Label_name_monthDay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_monthDay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_monthDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_monthDay As System.Windows.Forms.Label
    Friend WithEvents Label_range_monthDay As System.Windows.Forms.Label
    Friend WithEvents Panel_startTime As System.Windows.Forms.Panel
    Friend WithEvents Label_name_startTime As System.Windows.Forms.Label
    Friend WithEvents TrackBar_startTime As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_startTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_startTime As System.Windows.Forms.Label
    Friend WithEvents Label_range_startTime As System.Windows.Forms.Label
    Friend WithEvents Panel_runTime As System.Windows.Forms.Panel
    Friend WithEvents Label_name_runTime As System.Windows.Forms.Label
    Friend WithEvents TrackBar_runTime As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_runTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_runTime As System.Windows.Forms.Label
    Friend WithEvents Label_range_runTime As System.Windows.Forms.Label
    Friend WithEvents GroupBox_custom As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_custom As System.Windows.Forms.Panel
    Friend WithEvents Label_name_customDay As System.Windows.Forms.Label
    Friend WithEvents Label_name_customStart As System.Windows.Forms.Label
    Friend WithEvents Label_name_customRun As System.Windows.Forms.Label
End Class
