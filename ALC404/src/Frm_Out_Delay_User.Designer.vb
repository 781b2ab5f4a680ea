<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Out_Delay_User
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label_name_index = New System.Windows.Forms.Label
        Me.Label_name_key = New System.Windows.Forms.Label
        Me.Label_name_period = New System.Windows.Forms.Label
        Me.Label_name_delay = New System.Windows.Forms.Label
        Me.Label_name_hold = New System.Windows.Forms.Label
        Me.Label_name_break = New System.Windows.Forms.Label
        Me.Label_range_delay = New System.Windows.Forms.Label
        Me.Label_range_hold = New System.Windows.Forms.Label
        Me.Label_index_output1 = New System.Windows.Forms.Label
        Me.ComboBox_key_output1 = New System.Windows.Forms.ComboBox
        Me.ComboBox_period_output1 = New System.Windows.Forms.ComboBox
        Me.TrackBar_delay_output1 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_delay_output1 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_delay_output1 = New System.Windows.Forms.Label
        Me.TrackBar_hold_output1 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_hold_output1 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_hold_output1 = New System.Windows.Forms.Label
        Me.CheckBox_break_output1 = New System.Windows.Forms.CheckBox
        Me.Label_index_output2 = New System.Windows.Forms.Label
        Me.ComboBox_key_output2 = New System.Windows.Forms.ComboBox
        Me.ComboBox_period_output2 = New System.Windows.Forms.ComboBox
        Me.TrackBar_delay_output2 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_delay_output2 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_delay_output2 = New System.Windows.Forms.Label
        Me.TrackBar_hold_output2 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_hold_output2 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_hold_output2 = New System.Windows.Forms.Label
        Me.CheckBox_break_output2 = New System.Windows.Forms.CheckBox
        Me.Label_index_output3 = New System.Windows.Forms.Label
        Me.ComboBox_key_output3 = New System.Windows.Forms.ComboBox
        Me.ComboBox_period_output3 = New System.Windows.Forms.ComboBox
        Me.TrackBar_delay_output3 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_delay_output3 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_delay_output3 = New System.Windows.Forms.Label
        Me.TrackBar_hold_output3 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_hold_output3 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_hold_output3 = New System.Windows.Forms.Label
        Me.CheckBox_break_output3 = New System.Windows.Forms.CheckBox
        Me.Label_index_output4 = New System.Windows.Forms.Label
        Me.ComboBox_key_output4 = New System.Windows.Forms.ComboBox
        Me.ComboBox_period_output4 = New System.Windows.Forms.ComboBox
        Me.TrackBar_delay_output4 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_delay_output4 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_delay_output4 = New System.Windows.Forms.Label
        Me.TrackBar_hold_output4 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_hold_output4 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_hold_output4 = New System.Windows.Forms.Label
        Me.CheckBox_break_output4 = New System.Windows.Forms.CheckBox
        Me.Label_index_output5 = New System.Windows.Forms.Label
        Me.ComboBox_key_output5 = New System.Windows.Forms.ComboBox
        Me.ComboBox_period_output5 = New System.Windows.Forms.ComboBox
        Me.TrackBar_delay_output5 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_delay_output5 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_delay_output5 = New System.Windows.Forms.Label
        Me.TrackBar_hold_output5 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_hold_output5 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_hold_output5 = New System.Windows.Forms.Label
        Me.CheckBox_break_output5 = New System.Windows.Forms.CheckBox
        Me.Label_index_output6 = New System.Windows.Forms.Label
        Me.ComboBox_key_output6 = New System.Windows.Forms.ComboBox
        Me.ComboBox_period_output6 = New System.Windows.Forms.ComboBox
        Me.TrackBar_delay_output6 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_delay_output6 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_delay_output6 = New System.Windows.Forms.Label
        Me.TrackBar_hold_output6 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_hold_output6 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_hold_output6 = New System.Windows.Forms.Label
        Me.CheckBox_break_output6 = New System.Windows.Forms.CheckBox
        Me.Label_index_output7 = New System.Windows.Forms.Label
        Me.ComboBox_key_output7 = New System.Windows.Forms.ComboBox
        Me.ComboBox_period_output7 = New System.Windows.Forms.ComboBox
        Me.TrackBar_delay_output7 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_delay_output7 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_delay_output7 = New System.Windows.Forms.Label
        Me.TrackBar_hold_output7 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_hold_output7 = New System.Windows.Forms.NumericUpDown
        Me.Label_value_hold_output7 = New System.Windows.Forms.Label
        Me.CheckBox_break_output7 = New System.Windows.Forms.CheckBox
        Me.Button_OK = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBar_delay_output1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_delay_output1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_hold_output1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_hold_output1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_delay_output2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_delay_output2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_hold_output2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_hold_output2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_delay_output3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_delay_output3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_hold_output3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_hold_output3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_delay_output4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_delay_output4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_hold_output4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_hold_output4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_delay_output5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_delay_output5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_hold_output5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_hold_output5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_delay_output6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_delay_output6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_hold_output6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_hold_output6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_delay_output7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_delay_output7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_hold_output7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_hold_output7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label_name_index)
        Me.GroupBox1.Controls.Add(Me.Label_name_key)
        Me.GroupBox1.Controls.Add(Me.Label_name_period)
        Me.GroupBox1.Controls.Add(Me.Label_name_delay)
        Me.GroupBox1.Controls.Add(Me.Label_name_hold)
        Me.GroupBox1.Controls.Add(Me.Label_name_break)
        Me.GroupBox1.Controls.Add(Me.Label_range_delay)
        Me.GroupBox1.Controls.Add(Me.Label_range_hold)
        Me.GroupBox1.Controls.Add(Me.Label_index_output1)
        Me.GroupBox1.Controls.Add(Me.ComboBox_key_output1)
        Me.GroupBox1.Controls.Add(Me.ComboBox_period_output1)
        Me.GroupBox1.Controls.Add(Me.TrackBar_delay_output1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_delay_output1)
        Me.GroupBox1.Controls.Add(Me.Label_value_delay_output1)
        Me.GroupBox1.Controls.Add(Me.TrackBar_hold_output1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_hold_output1)
        Me.GroupBox1.Controls.Add(Me.Label_value_hold_output1)
        Me.GroupBox1.Controls.Add(Me.CheckBox_break_output1)
        Me.GroupBox1.Controls.Add(Me.Label_index_output2)
        Me.GroupBox1.Controls.Add(Me.ComboBox_key_output2)
        Me.GroupBox1.Controls.Add(Me.ComboBox_period_output2)
        Me.GroupBox1.Controls.Add(Me.TrackBar_delay_output2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_delay_output2)
        Me.GroupBox1.Controls.Add(Me.Label_value_delay_output2)
        Me.GroupBox1.Controls.Add(Me.TrackBar_hold_output2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_hold_output2)
        Me.GroupBox1.Controls.Add(Me.Label_value_hold_output2)
        Me.GroupBox1.Controls.Add(Me.CheckBox_break_output2)
        Me.GroupBox1.Controls.Add(Me.Label_index_output3)
        Me.GroupBox1.Controls.Add(Me.ComboBox_key_output3)
        Me.GroupBox1.Controls.Add(Me.ComboBox_period_output3)
        Me.GroupBox1.Controls.Add(Me.TrackBar_delay_output3)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_delay_output3)
        Me.GroupBox1.Controls.Add(Me.Label_value_delay_output3)
        Me.GroupBox1.Controls.Add(Me.TrackBar_hold_output3)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_hold_output3)
        Me.GroupBox1.Controls.Add(Me.Label_value_hold_output3)
        Me.GroupBox1.Controls.Add(Me.CheckBox_break_output3)
        Me.GroupBox1.Controls.Add(Me.Label_index_output4)
        Me.GroupBox1.Controls.Add(Me.ComboBox_key_output4)
        Me.GroupBox1.Controls.Add(Me.ComboBox_period_output4)
        Me.GroupBox1.Controls.Add(Me.TrackBar_delay_output4)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_delay_output4)
        Me.GroupBox1.Controls.Add(Me.Label_value_delay_output4)
        Me.GroupBox1.Controls.Add(Me.TrackBar_hold_output4)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_hold_output4)
        Me.GroupBox1.Controls.Add(Me.Label_value_hold_output4)
        Me.GroupBox1.Controls.Add(Me.CheckBox_break_output4)
        Me.GroupBox1.Controls.Add(Me.Label_index_output5)
        Me.GroupBox1.Controls.Add(Me.ComboBox_key_output5)
        Me.GroupBox1.Controls.Add(Me.ComboBox_period_output5)
        Me.GroupBox1.Controls.Add(Me.TrackBar_delay_output5)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_delay_output5)
        Me.GroupBox1.Controls.Add(Me.Label_value_delay_output5)
        Me.GroupBox1.Controls.Add(Me.TrackBar_hold_output5)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_hold_output5)
        Me.GroupBox1.Controls.Add(Me.Label_value_hold_output5)
        Me.GroupBox1.Controls.Add(Me.CheckBox_break_output5)
        Me.GroupBox1.Controls.Add(Me.Label_index_output6)
        Me.GroupBox1.Controls.Add(Me.ComboBox_key_output6)
        Me.GroupBox1.Controls.Add(Me.ComboBox_period_output6)
        Me.GroupBox1.Controls.Add(Me.TrackBar_delay_output6)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_delay_output6)
        Me.GroupBox1.Controls.Add(Me.Label_value_delay_output6)
        Me.GroupBox1.Controls.Add(Me.TrackBar_hold_output6)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_hold_output6)
        Me.GroupBox1.Controls.Add(Me.Label_value_hold_output6)
        Me.GroupBox1.Controls.Add(Me.CheckBox_break_output6)
        Me.GroupBox1.Controls.Add(Me.Label_index_output7)
        Me.GroupBox1.Controls.Add(Me.ComboBox_key_output7)
        Me.GroupBox1.Controls.Add(Me.ComboBox_period_output7)
        Me.GroupBox1.Controls.Add(Me.TrackBar_delay_output7)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_delay_output7)
        Me.GroupBox1.Controls.Add(Me.Label_value_delay_output7)
        Me.GroupBox1.Controls.Add(Me.TrackBar_hold_output7)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_hold_output7)
        Me.GroupBox1.Controls.Add(Me.Label_value_hold_output7)
        Me.GroupBox1.Controls.Add(Me.CheckBox_break_output7)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1055, 330)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label_name_index
        '
        Me.Label_name_index.ForeColor = System.Drawing.Color.Black
        Me.Label_name_index.Location = New System.Drawing.Point(10, 25)
        Me.Label_name_index.Name = "Label_name_index"
        Me.Label_name_index.Size = New System.Drawing.Size(60, 20)
        Me.Label_name_index.Text = ""
        '
        'Label_name_key
        '
        Me.Label_name_key.ForeColor = System.Drawing.Color.Black
        Me.Label_name_key.Location = New System.Drawing.Point(75, 25)
        Me.Label_name_key.Name = "Label_name_key"
        Me.Label_name_key.Size = New System.Drawing.Size(140, 20)
        Me.Label_name_key.Text = ""
        '
        'Label_name_period
        '
        Me.Label_name_period.ForeColor = System.Drawing.Color.Black
        Me.Label_name_period.Location = New System.Drawing.Point(225, 25)
        Me.Label_name_period.Name = "Label_name_period"
        Me.Label_name_period.Size = New System.Drawing.Size(140, 20)
        Me.Label_name_period.Text = ""
        '
        'Label_name_delay
        '
        Me.Label_name_delay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_delay.Location = New System.Drawing.Point(375, 25)
        Me.Label_name_delay.Name = "Label_name_delay"
        Me.Label_name_delay.Size = New System.Drawing.Size(285, 20)
        Me.Label_name_delay.Text = ""
        '
        'Label_name_hold
        '
        Me.Label_name_hold.ForeColor = System.Drawing.Color.Black
        Me.Label_name_hold.Location = New System.Drawing.Point(670, 25)
        Me.Label_name_hold.Name = "Label_name_hold"
        Me.Label_name_hold.Size = New System.Drawing.Size(285, 20)
        Me.Label_name_hold.Text = ""
        '
        'Label_name_break
        '
        Me.Label_name_break.ForeColor = System.Drawing.Color.Black
        Me.Label_name_break.Location = New System.Drawing.Point(955, 25)
        Me.Label_name_break.Name = "Label_name_break"
        Me.Label_name_break.Size = New System.Drawing.Size(95, 20)
        Me.Label_name_break.Text = ""
        '
        'Label_range_delay
        '
        Me.Label_range_delay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_delay.Location = New System.Drawing.Point(375, 45)
        Me.Label_range_delay.Name = "Label_range_delay"
        Me.Label_range_delay.Size = New System.Drawing.Size(150, 20)
        Me.Label_range_delay.Text = "(0-3600.0)s"
        '
        'Label_range_hold
        '
        Me.Label_range_hold.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_hold.Location = New System.Drawing.Point(670, 45)
        Me.Label_range_hold.Name = "Label_range_hold"
        Me.Label_range_hold.Size = New System.Drawing.Size(150, 20)
        Me.Label_range_hold.Text = "(0-3600)s"
        '
        'Label_index_output1
        '
        Me.Label_index_output1.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output1.Location = New System.Drawing.Point(10, 73)
        Me.Label_index_output1.Name = "Label_index_output1"
        Me.Label_index_output1.Size = New System.Drawing.Size(60, 20)
        Me.Label_index_output1.Text = "1"
        '
        'ComboBox_key_output1
        '
        Me.ComboBox_key_output1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_key_output1.DropDownWidth = 180
        Me.ComboBox_key_output1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_key_output1.Location = New System.Drawing.Point(75, 70)
        Me.ComboBox_key_output1.Name = "ComboBox_key_output1"
        Me.ComboBox_key_output1.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_key_output1.TabIndex = 1
        '
        'ComboBox_period_output1
        '
        Me.ComboBox_period_output1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_period_output1.DropDownWidth = 180
        Me.ComboBox_period_output1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_period_output1.Location = New System.Drawing.Point(225, 70)
        Me.ComboBox_period_output1.Name = "ComboBox_period_output1"
        Me.ComboBox_period_output1.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_period_output1.TabIndex = 2
        '
        'TrackBar_delay_output1
        '
        Me.TrackBar_delay_output1.AutoSize = False
        Me.TrackBar_delay_output1.LargeChange = 1
        Me.TrackBar_delay_output1.Location = New System.Drawing.Point(375, 70)
        Me.TrackBar_delay_output1.Maximum = 36000
        Me.TrackBar_delay_output1.Name = "TrackBar_delay_output1"
        Me.TrackBar_delay_output1.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_delay_output1.TabIndex = 3
        Me.TrackBar_delay_output1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_delay_output1
        '
        Me.NumericUpDown_delay_output1.DecimalPlaces = 1
        Me.NumericUpDown_delay_output1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_delay_output1.Location = New System.Drawing.Point(478, 71)
        Me.NumericUpDown_delay_output1.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_delay_output1.Name = "NumericUpDown_delay_output1"
        Me.NumericUpDown_delay_output1.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_delay_output1.TabIndex = 4
        '
        'Label_value_delay_output1
        '
        Me.Label_value_delay_output1.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_delay_output1.Location = New System.Drawing.Point(552, 73)
        Me.Label_value_delay_output1.Name = "Label_value_delay_output1"
        Me.Label_value_delay_output1.Size = New System.Drawing.Size(113, 20)
        Me.Label_value_delay_output1.Text = "0s"
        '
        'TrackBar_hold_output1
        '
        Me.TrackBar_hold_output1.AutoSize = False
        Me.TrackBar_hold_output1.LargeChange = 1
        Me.TrackBar_hold_output1.Location = New System.Drawing.Point(670, 70)
        Me.TrackBar_hold_output1.Maximum = 3600
        Me.TrackBar_hold_output1.Name = "TrackBar_hold_output1"
        Me.TrackBar_hold_output1.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_hold_output1.TabIndex = 5
        Me.TrackBar_hold_output1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_hold_output1
        '
        Me.NumericUpDown_hold_output1.Location = New System.Drawing.Point(773, 71)
        Me.NumericUpDown_hold_output1.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_hold_output1.Name = "NumericUpDown_hold_output1"
        Me.NumericUpDown_hold_output1.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_hold_output1.TabIndex = 6
        '
        'Label_value_hold_output1
        '
        Me.Label_value_hold_output1.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_hold_output1.Location = New System.Drawing.Point(847, 73)
        Me.Label_value_hold_output1.Name = "Label_value_hold_output1"
        Me.Label_value_hold_output1.Size = New System.Drawing.Size(103, 20)
        Me.Label_value_hold_output1.Text = "0s"
        '
        'CheckBox_break_output1
        '
        Me.CheckBox_break_output1.AutoSize = True
        Me.CheckBox_break_output1.Location = New System.Drawing.Point(980, 75)
        Me.CheckBox_break_output1.Name = "CheckBox_break_output1"
        Me.CheckBox_break_output1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_break_output1.TabIndex = 7
        Me.CheckBox_break_output1.UseVisualStyleBackColor = True
        '
        'Label_index_output2
        '
        Me.Label_index_output2.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output2.Location = New System.Drawing.Point(10, 108)
        Me.Label_index_output2.Name = "Label_index_output2"
        Me.Label_index_output2.Size = New System.Drawing.Size(60, 20)
        Me.Label_index_output2.Text = "2"
        '
        'ComboBox_key_output2
        '
        Me.ComboBox_key_output2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_key_output2.DropDownWidth = 180
        Me.ComboBox_key_output2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_key_output2.Location = New System.Drawing.Point(75, 105)
        Me.ComboBox_key_output2.Name = "ComboBox_key_output2"
        Me.ComboBox_key_output2.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_key_output2.TabIndex = 8
        '
        'ComboBox_period_output2
        '
        Me.ComboBox_period_output2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_period_output2.DropDownWidth = 180
        Me.ComboBox_period_output2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_period_output2.Location = New System.Drawing.Point(225, 105)
        Me.ComboBox_period_output2.Name = "ComboBox_period_output2"
        Me.ComboBox_period_output2.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_period_output2.TabIndex = 9
        '
        'TrackBar_delay_output2
        '
        Me.TrackBar_delay_output2.AutoSize = False
        Me.TrackBar_delay_output2.LargeChange = 1
        Me.TrackBar_delay_output2.Location = New System.Drawing.Point(375, 105)
        Me.TrackBar_delay_output2.Maximum = 36000
        Me.TrackBar_delay_output2.Name = "TrackBar_delay_output2"
        Me.TrackBar_delay_output2.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_delay_output2.TabIndex = 10
        Me.TrackBar_delay_output2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_delay_output2
        '
        Me.NumericUpDown_delay_output2.DecimalPlaces = 1
        Me.NumericUpDown_delay_output2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_delay_output2.Location = New System.Drawing.Point(478, 106)
        Me.NumericUpDown_delay_output2.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_delay_output2.Name = "NumericUpDown_delay_output2"
        Me.NumericUpDown_delay_output2.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_delay_output2.TabIndex = 11
        '
        'Label_value_delay_output2
        '
        Me.Label_value_delay_output2.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_delay_output2.Location = New System.Drawing.Point(552, 108)
        Me.Label_value_delay_output2.Name = "Label_value_delay_output2"
        Me.Label_value_delay_output2.Size = New System.Drawing.Size(113, 20)
        Me.Label_value_delay_output2.Text = "0s"
        '
        'TrackBar_hold_output2
        '
        Me.TrackBar_hold_output2.AutoSize = False
        Me.TrackBar_hold_output2.LargeChange = 1
        Me.TrackBar_hold_output2.Location = New System.Drawing.Point(670, 105)
        Me.TrackBar_hold_output2.Maximum = 3600
        Me.TrackBar_hold_output2.Name = "TrackBar_hold_output2"
        Me.TrackBar_hold_output2.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_hold_output2.TabIndex = 12
        Me.TrackBar_hold_output2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_hold_output2
        '
        Me.NumericUpDown_hold_output2.Location = New System.Drawing.Point(773, 106)
        Me.NumericUpDown_hold_output2.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_hold_output2.Name = "NumericUpDown_hold_output2"
        Me.NumericUpDown_hold_output2.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_hold_output2.TabIndex = 13
        '
        'Label_value_hold_output2
        '
        Me.Label_value_hold_output2.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_hold_output2.Location = New System.Drawing.Point(847, 108)
        Me.Label_value_hold_output2.Name = "Label_value_hold_output2"
        Me.Label_value_hold_output2.Size = New System.Drawing.Size(103, 20)
        Me.Label_value_hold_output2.Text = "0s"
        '
        'CheckBox_break_output2
        '
        Me.CheckBox_break_output2.AutoSize = True
        Me.CheckBox_break_output2.Location = New System.Drawing.Point(980, 110)
        Me.CheckBox_break_output2.Name = "CheckBox_break_output2"
        Me.CheckBox_break_output2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_break_output2.TabIndex = 14
        Me.CheckBox_break_output2.UseVisualStyleBackColor = True
        '
        'Label_index_output3
        '
        Me.Label_index_output3.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output3.Location = New System.Drawing.Point(10, 143)
        Me.Label_index_output3.Name = "Label_index_output3"
        Me.Label_index_output3.Size = New System.Drawing.Size(60, 20)
        Me.Label_index_output3.Text = "3"
        '
        'ComboBox_key_output3
        '
        Me.ComboBox_key_output3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_key_output3.DropDownWidth = 180
        Me.ComboBox_key_output3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_key_output3.Location = New System.Drawing.Point(75, 140)
        Me.ComboBox_key_output3.Name = "ComboBox_key_output3"
        Me.ComboBox_key_output3.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_key_output3.TabIndex = 15
        '
        'ComboBox_period_output3
        '
        Me.ComboBox_period_output3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_period_output3.DropDownWidth = 180
        Me.ComboBox_period_output3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_period_output3.Location = New System.Drawing.Point(225, 140)
        Me.ComboBox_period_output3.Name = "ComboBox_period_output3"
        Me.ComboBox_period_output3.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_period_output3.TabIndex = 16
        '
        'TrackBar_delay_output3
        '
        Me.TrackBar_delay_output3.AutoSize = False
        Me.TrackBar_delay_output3.LargeChange = 1
        Me.TrackBar_delay_output3.Location = New System.Drawing.Point(375, 140)
        Me.TrackBar_delay_output3.Maximum = 36000
        Me.TrackBar_delay_output3.Name = "TrackBar_delay_output3"
        Me.TrackBar_delay_output3.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_delay_output3.TabIndex = 17
        Me.TrackBar_delay_output3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_delay_output3
        '
        Me.NumericUpDown_delay_output3.DecimalPlaces = 1
        Me.NumericUpDown_delay_output3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_delay_output3.Location = New System.Drawing.Point(478, 141)
        Me.NumericUpDown_delay_output3.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_delay_output3.Name = "NumericUpDown_delay_output3"
        Me.NumericUpDown_delay_output3.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_delay_output3.TabIndex = 18
        '
        'Label_value_delay_output3
        '
        Me.Label_value_delay_output3.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_delay_output3.Location = New System.Drawing.Point(552, 143)
        Me.Label_value_delay_output3.Name = "Label_value_delay_output3"
        Me.Label_value_delay_output3.Size = New System.Drawing.Size(113, 20)
        Me.Label_value_delay_output3.Text = "0s"
        '
        'TrackBar_hold_output3
        '
        Me.TrackBar_hold_output3.AutoSize = False
        Me.TrackBar_hold_output3.LargeChange = 1
        Me.TrackBar_hold_output3.Location = New System.Drawing.Point(670, 140)
        Me.TrackBar_hold_output3.Maximum = 3600
        Me.TrackBar_hold_output3.Name = "TrackBar_hold_output3"
        Me.TrackBar_hold_output3.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_hold_output3.TabIndex = 19
        Me.TrackBar_hold_output3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_hold_output3
        '
        Me.NumericUpDown_hold_output3.Location = New System.Drawing.Point(773, 141)
        Me.NumericUpDown_hold_output3.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_hold_output3.Name = "NumericUpDown_hold_output3"
        Me.NumericUpDown_hold_output3.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_hold_output3.TabIndex = 20
        '
        'Label_value_hold_output3
        '
        Me.Label_value_hold_output3.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_hold_output3.Location = New System.Drawing.Point(847, 143)
        Me.Label_value_hold_output3.Name = "Label_value_hold_output3"
        Me.Label_value_hold_output3.Size = New System.Drawing.Size(103, 20)
        Me.Label_value_hold_output3.Text = "0s"
        '
        'CheckBox_break_output3
        '
        Me.CheckBox_break_output3.AutoSize = True
        Me.CheckBox_break_output3.Location = New System.Drawing.Point(980, 145)
        Me.CheckBox_break_output3.Name = "CheckBox_break_output3"
        Me.CheckBox_break_output3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_break_output3.TabIndex = 21
        Me.CheckBox_break_output3.UseVisualStyleBackColor = True
        '
        'Label_index_output4
        '
        Me.Label_index_output4.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output4.Location = New System.Drawing.Point(10, 178)
        Me.Label_index_output4.Name = "Label_index_output4"
        Me.Label_index_output4.Size = New System.Drawing.Size(60, 20)
        Me.Label_index_output4.Text = "4"
        '
        'ComboBox_key_output4
        '
        Me.ComboBox_key_output4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_key_output4.DropDownWidth = 180
        Me.ComboBox_key_output4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_key_output4.Location = New System.Drawing.Point(75, 175)
        Me.ComboBox_key_output4.Name = "ComboBox_key_output4"
        Me.ComboBox_key_output4.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_key_output4.TabIndex = 22
        '
        'ComboBox_period_output4
        '
        Me.ComboBox_period_output4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_period_output4.DropDownWidth = 180
        Me.ComboBox_period_output4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_period_output4.Location = New System.Drawing.Point(225, 175)
        Me.ComboBox_period_output4.Name = "ComboBox_period_output4"
        Me.ComboBox_period_output4.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_period_output4.TabIndex = 23
        '
        'TrackBar_delay_output4
        '
        Me.TrackBar_delay_output4.AutoSize = False
        Me.TrackBar_delay_output4.LargeChange = 1
        Me.TrackBar_delay_output4.Location = New System.Drawing.Point(375, 175)
        Me.TrackBar_delay_output4.Maximum = 36000
        Me.TrackBar_delay_output4.Name = "TrackBar_delay_output4"
        Me.TrackBar_delay_output4.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_delay_output4.TabIndex = 24
        Me.TrackBar_delay_output4.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_delay_output4
        '
        Me.NumericUpDown_delay_output4.DecimalPlaces = 1
        Me.NumericUpDown_delay_output4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_delay_output4.Location = New System.Drawing.Point(478, 176)
        Me.NumericUpDown_delay_output4.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_delay_output4.Name = "NumericUpDown_delay_output4"
        Me.NumericUpDown_delay_output4.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_delay_output4.TabIndex = 25
        '
        'Label_value_delay_output4
        '
        Me.Label_value_delay_output4.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_delay_output4.Location = New System.Drawing.Point(552, 178)
        Me.Label_value_delay_output4.Name = "Label_value_delay_output4"
        Me.Label_value_delay_output4.Size = New System.Drawing.Size(113, 20)
        Me.Label_value_delay_output4.Text = "0s"
        '
        'TrackBar_hold_output4
        '
        Me.TrackBar_hold_output4.AutoSize = False
        Me.TrackBar_hold_output4.LargeChange = 1
        Me.TrackBar_hold_output4.Location = New System.Drawing.Point(670, 175)
        Me.TrackBar_hold_output4.Maximum = 3600
        Me.TrackBar_hold_output4.Name = "TrackBar_hold_output4"
        Me.TrackBar_hold_output4.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_hold_output4.TabIndex = 26
        Me.TrackBar_hold_output4.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_hold_output4
        '
        Me.NumericUpDown_hold_output4.Location = New System.Drawing.Point(773, 176)
        Me.NumericUpDown_hold_output4.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_hold_output4.Name = "NumericUpDown_hold_output4"
        Me.NumericUpDown_hold_output4.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_hold_output4.TabIndex = 27
        '
        'Label_value_hold_output4
        '
        Me.Label_value_hold_output4.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_hold_output4.Location = New System.Drawing.Point(847, 178)
        Me.Label_value_hold_output4.Name = "Label_value_hold_output4"
        Me.Label_value_hold_output4.Size = New System.Drawing.Size(103, 20)
        Me.Label_value_hold_output4.Text = "0s"
        '
        'CheckBox_break_output4
        '
        Me.CheckBox_break_output4.AutoSize = True
        Me.CheckBox_break_output4.Location = New System.Drawing.Point(980, 180)
        Me.CheckBox_break_output4.Name = "CheckBox_break_output4"
        Me.CheckBox_break_output4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_break_output4.TabIndex = 28
        Me.CheckBox_break_output4.UseVisualStyleBackColor = True
        '
        'Label_index_output5
        '
        Me.Label_index_output5.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output5.Location = New System.Drawing.Point(10, 213)
        Me.Label_index_output5.Name = "Label_index_output5"
        Me.Label_index_output5.Size = New System.Drawing.Size(60, 20)
        Me.Label_index_output5.Text = "5"
        '
        'ComboBox_key_output5
        '
        Me.ComboBox_key_output5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_key_output5.DropDownWidth = 180
        Me.ComboBox_key_output5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_key_output5.Location = New System.Drawing.Point(75, 210)
        Me.ComboBox_key_output5.Name = "ComboBox_key_output5"
        Me.ComboBox_key_output5.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_key_output5.TabIndex = 29
        '
        'ComboBox_period_output5
        '
        Me.ComboBox_period_output5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_period_output5.DropDownWidth = 180
        Me.ComboBox_period_output5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_period_output5.Location = New System.Drawing.Point(225, 210)
        Me.ComboBox_period_output5.Name = "ComboBox_period_output5"
        Me.ComboBox_period_output5.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_period_output5.TabIndex = 30
        '
        'TrackBar_delay_output5
        '
        Me.TrackBar_delay_output5.AutoSize = False
        Me.TrackBar_delay_output5.LargeChange = 1
        Me.TrackBar_delay_output5.Location = New System.Drawing.Point(375, 210)
        Me.TrackBar_delay_output5.Maximum = 36000
        Me.TrackBar_delay_output5.Name = "TrackBar_delay_output5"
        Me.TrackBar_delay_output5.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_delay_output5.TabIndex = 31
        Me.TrackBar_delay_output5.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_delay_output5
        '
        Me.NumericUpDown_delay_output5.DecimalPlaces = 1
        Me.NumericUpDown_delay_output5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_delay_output5.Location = New System.Drawing.Point(478, 211)
        Me.NumericUpDown_delay_output5.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_delay_output5.Name = "NumericUpDown_delay_output5"
        Me.NumericUpDown_delay_output5.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_delay_output5.TabIndex = 32
        '
        'Label_value_delay_output5
        '
        Me.Label_value_delay_output5.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_delay_output5.Location = New System.Drawing.Point(552, 213)
        Me.Label_value_delay_output5.Name = "Label_value_delay_output5"
        Me.Label_value_delay_output5.Size = New System.Drawing.Size(113, 20)
        Me.Label_value_delay_output5.Text = "0s"
        '
        'TrackBar_hold_output5
        '
        Me.TrackBar_hold_output5.AutoSize = False
        Me.TrackBar_hold_output5.LargeChange = 1
        Me.TrackBar_hold_output5.Location = New System.Drawing.Point(670, 210)
        Me.TrackBar_hold_output5.Maximum = 3600
        Me.TrackBar_hold_output5.Name = "TrackBar_hold_output5"
        Me.TrackBar_hold_output5.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_hold_output5.TabIndex = 33
        Me.TrackBar_hold_output5.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_hold_output5
        '
        Me.NumericUpDown_hold_output5.Location = New System.Drawing.Point(773, 211)
        Me.NumericUpDown_hold_output5.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_hold_output5.Name = "NumericUpDown_hold_output5"
        Me.NumericUpDown_hold_output5.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_hold_output5.TabIndex = 34
        '
        'Label_value_hold_output5
        '
        Me.Label_value_hold_output5.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_hold_output5.Location = New System.Drawing.Point(847, 213)
        Me.Label_value_hold_output5.Name = "Label_value_hold_output5"
        Me.Label_value_hold_output5.Size = New System.Drawing.Size(103, 20)
        Me.Label_value_hold_output5.Text = "0s"
        '
        'CheckBox_break_output5
        '
        Me.CheckBox_break_output5.AutoSize = True
        Me.CheckBox_break_output5.Location = New System.Drawing.Point(980, 215)
        Me.CheckBox_break_output5.Name = "CheckBox_break_output5"
        Me.CheckBox_break_output5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_break_output5.TabIndex = 35
        Me.CheckBox_break_output5.UseVisualStyleBackColor = True
        '
        'Label_index_output6
        '
        Me.Label_index_output6.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output6.Location = New System.Drawing.Point(10, 248)
        Me.Label_index_output6.Name = "Label_index_output6"
        Me.Label_index_output6.Size = New System.Drawing.Size(60, 20)
        Me.Label_index_output6.Text = "6"
        '
        'ComboBox_key_output6
        '
        Me.ComboBox_key_output6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_key_output6.DropDownWidth = 180
        Me.ComboBox_key_output6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_key_output6.Location = New System.Drawing.Point(75, 245)
        Me.ComboBox_key_output6.Name = "ComboBox_key_output6"
        Me.ComboBox_key_output6.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_key_output6.TabIndex = 36
        '
        'ComboBox_period_output6
        '
        Me.ComboBox_period_output6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_period_output6.DropDownWidth = 180
        Me.ComboBox_period_output6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_period_output6.Location = New System.Drawing.Point(225, 245)
        Me.ComboBox_period_output6.Name = "ComboBox_period_output6"
        Me.ComboBox_period_output6.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_period_output6.TabIndex = 37
        '
        'TrackBar_delay_output6
        '
        Me.TrackBar_delay_output6.AutoSize = False
        Me.TrackBar_delay_output6.LargeChange = 1
        Me.TrackBar_delay_output6.Location = New System.Drawing.Point(375, 245)
        Me.TrackBar_delay_output6.Maximum = 36000
        Me.TrackBar_delay_output6.Name = "TrackBar_delay_output6"
        Me.TrackBar_delay_output6.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_delay_output6.TabIndex = 38
        Me.TrackBar_delay_output6.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_delay_output6
        '
        Me.NumericUpDown_delay_output6.DecimalPlaces = 1
        Me.NumericUpDown_delay_output6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_delay_output6.Location = New System.Drawing.Point(478, 246)
        Me.NumericUpDown_delay_output6.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_delay_output6.Name = "NumericUpDown_delay_output6"
        Me.NumericUpDown_delay_output6.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_delay_output6.TabIndex = 39
        '
        'Label_value_delay_output6
        '
        Me.Label_value_delay_output6.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_delay_output6.Location = New System.Drawing.Point(552, 248)
        Me.Label_value_delay_output6.Name = "Label_value_delay_output6"
        Me.Label_value_delay_output6.Size = New System.Drawing.Size(113, 20)
        Me.Label_value_delay_output6.Text = "0s"
        '
        'TrackBar_hold_output6
        '
        Me.TrackBar_hold_output6.AutoSize = False
        Me.TrackBar_hold_output6.LargeChange = 1
        Me.TrackBar_hold_output6.Location = New System.Drawing.Point(670, 245)
        Me.TrackBar_hold_output6.Maximum = 3600
        Me.TrackBar_hold_output6.Name = "TrackBar_hold_output6"
        Me.TrackBar_hold_output6.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_hold_output6.TabIndex = 40
        Me.TrackBar_hold_output6.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_hold_output6
        '
        Me.NumericUpDown_hold_output6.Location = New System.Drawing.Point(773, 246)
        Me.NumericUpDown_hold_output6.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_hold_output6.Name = "NumericUpDown_hold_output6"
        Me.NumericUpDown_hold_output6.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_hold_output6.TabIndex = 41
        '
        'Label_value_hold_output6
        '
        Me.Label_value_hold_output6.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_hold_output6.Location = New System.Drawing.Point(847, 248)
        Me.Label_value_hold_output6.Name = "Label_value_hold_output6"
        Me.Label_value_hold_output6.Size = New System.Drawing.Size(103, 20)
        Me.Label_value_hold_output6.Text = "0s"
        '
        'CheckBox_break_output6
        '
        Me.CheckBox_break_output6.AutoSize = True
        Me.CheckBox_break_output6.Location = New System.Drawing.Point(980, 250)
        Me.CheckBox_break_output6.Name = "CheckBox_break_output6"
        Me.CheckBox_break_output6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_break_output6.TabIndex = 42
        Me.CheckBox_break_output6.UseVisualStyleBackColor = True
        '
        'Label_index_output7
        '
        Me.Label_index_output7.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output7.Location = New System.Drawing.Point(10, 283)
        Me.Label_index_output7.Name = "Label_index_output7"
        Me.Label_index_output7.Size = New System.Drawing.Size(60, 20)
        Me.Label_index_output7.Text = "7"
        '
        'ComboBox_key_output7
        '
        Me.ComboBox_key_output7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_key_output7.DropDownWidth = 180
        Me.ComboBox_key_output7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_key_output7.Location = New System.Drawing.Point(75, 280)
        Me.ComboBox_key_output7.Name = "ComboBox_key_output7"
        Me.ComboBox_key_output7.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_key_output7.TabIndex = 43
        '
        'ComboBox_period_output7
        '
        Me.ComboBox_period_output7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_period_output7.DropDownWidth = 180
        Me.ComboBox_period_output7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_period_output7.Location = New System.Drawing.Point(225, 280)
        Me.ComboBox_period_output7.Name = "ComboBox_period_output7"
        Me.ComboBox_period_output7.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox_period_output7.TabIndex = 44
        '
        'TrackBar_delay_output7
        '
        Me.TrackBar_delay_output7.AutoSize = False
        Me.TrackBar_delay_output7.LargeChange = 1
        Me.TrackBar_delay_output7.Location = New System.Drawing.Point(375, 280)
        Me.TrackBar_delay_output7.Maximum = 36000
        Me.TrackBar_delay_output7.Name = "TrackBar_delay_output7"
        Me.TrackBar_delay_output7.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_delay_output7.TabIndex = 45
        Me.TrackBar_delay_output7.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_delay_output7
        '
        Me.NumericUpDown_delay_output7.DecimalPlaces = 1
        Me.NumericUpDown_delay_output7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_delay_output7.Location = New System.Drawing.Point(478, 281)
        Me.NumericUpDown_delay_output7.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_delay_output7.Name = "NumericUpDown_delay_output7"
        Me.NumericUpDown_delay_output7.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_delay_output7.TabIndex = 46
        '
        'Label_value_delay_output7
        '
        Me.Label_value_delay_output7.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_delay_output7.Location = New System.Drawing.Point(552, 283)
        Me.Label_value_delay_output7.Name = "Label_value_delay_output7"
        Me.Label_value_delay_output7.Size = New System.Drawing.Size(113, 20)
        Me.Label_value_delay_output7.Text = "0s"
        '
        'TrackBar_hold_output7
        '
        Me.TrackBar_hold_output7.AutoSize = False
        Me.TrackBar_hold_output7.LargeChange = 1
        Me.TrackBar_hold_output7.Location = New System.Drawing.Point(670, 280)
        Me.TrackBar_hold_output7.Maximum = 3600
        Me.TrackBar_hold_output7.Name = "TrackBar_hold_output7"
        Me.TrackBar_hold_output7.Size = New System.Drawing.Size(100, 25)
        Me.TrackBar_hold_output7.TabIndex = 47
        Me.TrackBar_hold_output7.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_hold_output7
        '
        Me.NumericUpDown_hold_output7.Location = New System.Drawing.Point(773, 281)
        Me.NumericUpDown_hold_output7.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_hold_output7.Name = "NumericUpDown_hold_output7"
        Me.NumericUpDown_hold_output7.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_hold_output7.TabIndex = 48
        '
        'Label_value_hold_output7
        '
        Me.Label_value_hold_output7.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_hold_output7.Location = New System.Drawing.Point(847, 283)
        Me.Label_value_hold_output7.Name = "Label_value_hold_output7"
        Me.Label_value_hold_output7.Size = New System.Drawing.Size(103, 20)
        Me.Label_value_hold_output7.Text = "0s"
        '
        'CheckBox_break_output7
        '
        Me.CheckBox_break_output7.AutoSize = True
        Me.CheckBox_break_output7.Location = New System.Drawing.Point(980, 285)
        Me.CheckBox_break_output7.Name = "CheckBox_break_output7"
        Me.CheckBox_break_output7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_break_output7.TabIndex = 49
        Me.CheckBox_break_output7.UseVisualStyleBackColor = True
        '
        'Button_OK
        '
        Me.Button_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button_OK.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button_OK.Location = New System.Drawing.Point(967, 352)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(100, 30)
        Me.Button_OK.TabIndex = 50
        Me.Button_OK.Text = ""
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Frm_Out_Delay_User
        '
        Me.AcceptButton = Me.Button_OK
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1079, 394)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button_OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Out_Delay_User"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Frm_Out_Delay_User"
        CType(Me.TrackBar_delay_output1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_delay_output1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_hold_output1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_hold_output1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_delay_output2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_delay_output2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_hold_output2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_hold_output2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_delay_output3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_delay_output3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_hold_output3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_hold_output3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_delay_output4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_delay_output4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_hold_output4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_hold_output4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_delay_output5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_delay_output5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_hold_output5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_hold_output5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_delay_output6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_delay_output6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_hold_output6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_hold_output6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_delay_output7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_delay_output7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_hold_output7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_hold_output7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_name_index As System.Windows.Forms.Label
    Friend WithEvents Label_name_key As System.Windows.Forms.Label
    Friend WithEvents Label_name_period As System.Windows.Forms.Label
    Friend WithEvents Label_name_delay As System.Windows.Forms.Label
    Friend WithEvents Label_name_hold As System.Windows.Forms.Label
    Friend WithEvents Label_name_break As System.Windows.Forms.Label
    Friend WithEvents Label_range_delay As System.Windows.Forms.Label
    Friend WithEvents Label_range_hold As System.Windows.Forms.Label
    Friend WithEvents Label_index_output1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_key_output1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_period_output1 As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBar_delay_output1 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_delay_output1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_delay_output1 As System.Windows.Forms.Label
    Friend WithEvents TrackBar_hold_output1 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_hold_output1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_hold_output1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_break_output1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_index_output2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_key_output2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_period_output2 As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBar_delay_output2 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_delay_output2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_delay_output2 As System.Windows.Forms.Label
    Friend WithEvents TrackBar_hold_output2 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_hold_output2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_hold_output2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_break_output2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_index_output3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_key_output3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_period_output3 As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBar_delay_output3 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_delay_output3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_delay_output3 As System.Windows.Forms.Label
    Friend WithEvents TrackBar_hold_output3 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_hold_output3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_hold_output3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_break_output3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_index_output4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_key_output4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_period_output4 As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBar_delay_output4 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_delay_output4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_delay_output4 As System.Windows.Forms.Label
    Friend WithEvents TrackBar_hold_output4 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_hold_output4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_hold_output4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_break_output4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_index_output5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_key_output5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_period_output5 As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBar_delay_output5 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_delay_output5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_delay_output5 As System.Windows.Forms.Label
    Friend WithEvents TrackBar_hold_output5 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_hold_output5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_hold_output5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_break_output5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_index_output6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_key_output6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_period_output6 As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBar_delay_output6 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_delay_output6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_delay_output6 As System.Windows.Forms.Label
    Friend WithEvents TrackBar_hold_output6 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_hold_output6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_hold_output6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_break_output6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_index_output7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_key_output7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_period_output7 As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBar_delay_output7 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_delay_output7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_delay_output7 As System.Windows.Forms.Label
    Friend WithEvents TrackBar_hold_output7 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_hold_output7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_hold_output7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_break_output7 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_OK As System.Windows.Forms.Button
End Class
