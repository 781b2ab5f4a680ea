<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Module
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
        Me.GroupBox_module = New System.Windows.Forms.GroupBox
        Me.Panel_address = New System.Windows.Forms.Panel
        Me.Label_name_address = New System.Windows.Forms.Label
        Me.TrackBar_address = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_address = New System.Windows.Forms.NumericUpDown
        Me.Label_value_address = New System.Windows.Forms.Label
        Me.Label_range_address = New System.Windows.Forms.Label
        Me.Label_name_language = New System.Windows.Forms.Label
        Me.ComboBox_language = New System.Windows.Forms.ComboBox
        Me.Label_name_powerMode = New System.Windows.Forms.Label
        Me.ComboBox_powerMode = New System.Windows.Forms.ComboBox
        Me.Label_name_password = New System.Windows.Forms.Label
        Me.NumericUpDown_password = New System.Windows.Forms.NumericUpDown
        Me.Label_range_password = New System.Windows.Forms.Label
        Me.CheckBox_bootScreen = New System.Windows.Forms.CheckBox
        Me.Button_bootPicture = New System.Windows.Forms.Button
        Me.Panel_bootScreenDelay = New System.Windows.Forms.Panel
        Me.Label_name_bootScreenDelay = New System.Windows.Forms.Label
        Me.TrackBar_bootScreenDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_bootScreenDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_value_bootScreenDelay = New System.Windows.Forms.Label
        Me.Label_range_bootScreenDelay = New System.Windows.Forms.Label
        Me.CheckBox_deepSleep = New System.Windows.Forms.CheckBox
        Me.Panel_deepSleepDelay = New System.Windows.Forms.Panel
        Me.Label_name_deepSleepDelay = New System.Windows.Forms.Label
        Me.TrackBar_deepSleepDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_deepSleepDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_value_deepSleepDelay = New System.Windows.Forms.Label
        Me.Label_range_deepSleepDelay = New System.Windows.Forms.Label
        Me.GroupBox_module.SuspendLayout()
        Me.Panel_address.SuspendLayout()
        Me.Panel_bootScreenDelay.SuspendLayout()
        Me.Panel_deepSleepDelay.SuspendLayout()
        CType(Me.TrackBar_address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_password, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_bootScreenDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_bootScreenDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_deepSleepDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_deepSleepDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox_module
        '
        Me.GroupBox_module.Controls.Add(Me.Panel_address)
        Me.GroupBox_module.Controls.Add(Me.Label_name_language)
        Me.GroupBox_module.Controls.Add(Me.ComboBox_language)
        Me.GroupBox_module.Controls.Add(Me.Label_name_powerMode)
        Me.GroupBox_module.Controls.Add(Me.ComboBox_powerMode)
        Me.GroupBox_module.Controls.Add(Me.Label_name_password)
        Me.GroupBox_module.Controls.Add(Me.NumericUpDown_password)
        Me.GroupBox_module.Controls.Add(Me.Label_range_password)
        Me.GroupBox_module.Controls.Add(Me.CheckBox_bootScreen)
        Me.GroupBox_module.Controls.Add(Me.Button_bootPicture)
        Me.GroupBox_module.Controls.Add(Me.Panel_bootScreenDelay)
        Me.GroupBox_module.Controls.Add(Me.CheckBox_deepSleep)
        Me.GroupBox_module.Controls.Add(Me.Panel_deepSleepDelay)
        Me.GroupBox_module.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_module.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox_module.Name = "GroupBox_module"
        Me.GroupBox_module.Size = New System.Drawing.Size(680, 280)
        Me.GroupBox_module.TabIndex = 0
        Me.GroupBox_module.TabStop = False
        '
        'Panel_address
        '
        Me.Panel_address.Controls.Add(Me.Label_name_address)
        Me.Panel_address.Controls.Add(Me.TrackBar_address)
        Me.Panel_address.Controls.Add(Me.NumericUpDown_address)
        Me.Panel_address.Controls.Add(Me.Label_value_address)
        Me.Panel_address.Controls.Add(Me.Label_range_address)
        Me.Panel_address.ForeColor = System.Drawing.Color.Black
        Me.Panel_address.Location = New System.Drawing.Point(10, 18)
        Me.Panel_address.Name = "Panel_address"
        Me.Panel_address.Size = New System.Drawing.Size(660, 30)
        Me.Panel_address.TabIndex = 0
        '
        'Label_name_address
        '
        Me.Label_name_address.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_address.Name = "Label_name_address"
        Me.Label_name_address.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_address.TabIndex = 0
        '
        'TrackBar_address
        '
        Me.TrackBar_address.AutoSize = False
        Me.TrackBar_address.LargeChange = 1
        Me.TrackBar_address.Maximum = 254
        Me.TrackBar_address.Minimum = 1
        Me.TrackBar_address.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_address.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_address.Name = "TrackBar_address"
        Me.TrackBar_address.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_address.TabIndex = 1
        '
        'NumericUpDown_address
        '
        Me.NumericUpDown_address.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.NumericUpDown_address.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_address.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_address.Name = "NumericUpDown_address"
        Me.NumericUpDown_address.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_address.TabIndex = 2
        '
        'Label_value_address
        '
        Me.Label_value_address.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_address.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_address.Name = "Label_value_address"
        Me.Label_value_address.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_address.TabIndex = 3
        '
        'Label_range_address
        '
        Me.Label_range_address.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_address.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_address.Name = "Label_range_address"
        Me.Label_range_address.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_address.TabIndex = 4
        Me.Label_range_address.Text = "(1-254)"
        '
        'Label_name_language
        '
        Me.Label_name_language.ForeColor = System.Drawing.Color.Black
        Me.Label_name_language.Location = New System.Drawing.Point(15, 55)
        Me.Label_name_language.Name = "Label_name_language"
        Me.Label_name_language.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_language.TabIndex = 1
        '
        'ComboBox_language
        '
        Me.ComboBox_language.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_language.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_language.FormattingEnabled = True
        Me.ComboBox_language.Location = New System.Drawing.Point(170, 51)
        Me.ComboBox_language.Name = "ComboBox_language"
        Me.ComboBox_language.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox_language.TabIndex = 2
        '
        'Label_name_powerMode
        '
        Me.Label_name_powerMode.ForeColor = System.Drawing.Color.Black
        Me.Label_name_powerMode.Location = New System.Drawing.Point(15, 83)
        Me.Label_name_powerMode.Name = "Label_name_powerMode"
        Me.Label_name_powerMode.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_powerMode.TabIndex = 3
        '
        'ComboBox_powerMode
        '
        Me.ComboBox_powerMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_powerMode.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_powerMode.FormattingEnabled = True
        Me.ComboBox_powerMode.Location = New System.Drawing.Point(170, 79)
        Me.ComboBox_powerMode.Name = "ComboBox_powerMode"
        Me.ComboBox_powerMode.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox_powerMode.TabIndex = 4
        '
        'Label_name_password
        '
        Me.Label_name_password.ForeColor = System.Drawing.Color.Black
        Me.Label_name_password.Location = New System.Drawing.Point(15, 111)
        Me.Label_name_password.Name = "Label_name_password"
        Me.Label_name_password.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_password.TabIndex = 5
        '
        'NumericUpDown_password
        '
        Me.NumericUpDown_password.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown_password.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_password.Location = New System.Drawing.Point(170, 108)
        Me.NumericUpDown_password.Name = "NumericUpDown_password"
        Me.NumericUpDown_password.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_password.TabIndex = 6
        '
        'Label_range_password
        '
        Me.Label_range_password.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_password.Location = New System.Drawing.Point(255, 111)
        Me.Label_range_password.Name = "Label_range_password"
        Me.Label_range_password.Size = New System.Drawing.Size(90, 16)
        Me.Label_range_password.TabIndex = 7
        Me.Label_range_password.Text = "(0-9999)"
        '
        'CheckBox_bootScreen
        '
        Me.CheckBox_bootScreen.AutoSize = True
        Me.CheckBox_bootScreen.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_bootScreen.Location = New System.Drawing.Point(15, 142)
        Me.CheckBox_bootScreen.Name = "CheckBox_bootScreen"
        Me.CheckBox_bootScreen.TabIndex = 8
        Me.CheckBox_bootScreen.UseVisualStyleBackColor = True
        '
        'Button_bootPicture
        '
        Me.Button_bootPicture.ForeColor = System.Drawing.Color.Black
        Me.Button_bootPicture.Location = New System.Drawing.Point(380, 137)
        Me.Button_bootPicture.Name = "Button_bootPicture"
        Me.Button_bootPicture.Size = New System.Drawing.Size(200, 25)
        Me.Button_bootPicture.TabIndex = 9
        Me.Button_bootPicture.UseVisualStyleBackColor = True
        '
        'Panel_bootScreenDelay
        '
        Me.Panel_bootScreenDelay.Controls.Add(Me.Label_name_bootScreenDelay)
        Me.Panel_bootScreenDelay.Controls.Add(Me.TrackBar_bootScreenDelay)
        Me.Panel_bootScreenDelay.Controls.Add(Me.NumericUpDown_bootScreenDelay)
        Me.Panel_bootScreenDelay.Controls.Add(Me.Label_value_bootScreenDelay)
        Me.Panel_bootScreenDelay.Controls.Add(Me.Label_range_bootScreenDelay)
        Me.Panel_bootScreenDelay.ForeColor = System.Drawing.Color.Black
        Me.Panel_bootScreenDelay.Location = New System.Drawing.Point(10, 166)
        Me.Panel_bootScreenDelay.Name = "Panel_bootScreenDelay"
        Me.Panel_bootScreenDelay.Size = New System.Drawing.Size(660, 30)
        Me.Panel_bootScreenDelay.TabIndex = 10
        '
        'Label_name_bootScreenDelay
        '
        Me.Label_name_bootScreenDelay.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_bootScreenDelay.Name = "Label_name_bootScreenDelay"
        Me.Label_name_bootScreenDelay.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_bootScreenDelay.TabIndex = 0
        '
        'TrackBar_bootScreenDelay
        '
        Me.TrackBar_bootScreenDelay.AutoSize = False
        Me.TrackBar_bootScreenDelay.LargeChange = 1
        Me.TrackBar_bootScreenDelay.Maximum = 60
        Me.TrackBar_bootScreenDelay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_bootScreenDelay.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_bootScreenDelay.Name = "TrackBar_bootScreenDelay"
        Me.TrackBar_bootScreenDelay.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_bootScreenDelay.TabIndex = 1
        '
        'NumericUpDown_bootScreenDelay
        '
        Me.NumericUpDown_bootScreenDelay.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown_bootScreenDelay.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_bootScreenDelay.Name = "NumericUpDown_bootScreenDelay"
        Me.NumericUpDown_bootScreenDelay.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_bootScreenDelay.TabIndex = 2
        '
        'Label_value_bootScreenDelay
        '
        Me.Label_value_bootScreenDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_bootScreenDelay.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_bootScreenDelay.Name = "Label_value_bootScreenDelay"
        Me.Label_value_bootScreenDelay.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_bootScreenDelay.TabIndex = 3
        '
        'Label_range_bootScreenDelay
        '
        Me.Label_range_bootScreenDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_bootScreenDelay.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_bootScreenDelay.Name = "Label_range_bootScreenDelay"
        Me.Label_range_bootScreenDelay.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_bootScreenDelay.TabIndex = 4
        Me.Label_range_bootScreenDelay.Text = "(0-60)s"
        '
        'CheckBox_deepSleep
        '
        Me.CheckBox_deepSleep.AutoSize = True
        Me.CheckBox_deepSleep.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_deepSleep.Location = New System.Drawing.Point(15, 207)
        Me.CheckBox_deepSleep.Name = "CheckBox_deepSleep"
        Me.CheckBox_deepSleep.TabIndex = 11
        Me.CheckBox_deepSleep.UseVisualStyleBackColor = True
        '
        'Panel_deepSleepDelay
        '
        Me.Panel_deepSleepDelay.Controls.Add(Me.Label_name_deepSleepDelay)
        Me.Panel_deepSleepDelay.Controls.Add(Me.TrackBar_deepSleepDelay)
        Me.Panel_deepSleepDelay.Controls.Add(Me.NumericUpDown_deepSleepDelay)
        Me.Panel_deepSleepDelay.Controls.Add(Me.Label_value_deepSleepDelay)
        Me.Panel_deepSleepDelay.Controls.Add(Me.Label_range_deepSleepDelay)
        Me.Panel_deepSleepDelay.ForeColor = System.Drawing.Color.Black
        Me.Panel_deepSleepDelay.Location = New System.Drawing.Point(10, 231)
        Me.Panel_deepSleepDelay.Name = "Panel_deepSleepDelay"
        Me.Panel_deepSleepDelay.Size = New System.Drawing.Size(660, 30)
        Me.Panel_deepSleepDelay.TabIndex = 12
        '
        'Label_name_deepSleepDelay
        '
        Me.Label_name_deepSleepDelay.Location = New System.Drawing.Point(5, 7)
        Me.Label_name_deepSleepDelay.Name = "Label_name_deepSleepDelay"
        Me.Label_name_deepSleepDelay.Size = New System.Drawing.Size(150, 16)
        Me.Label_name_deepSleepDelay.TabIndex = 0
        '
        'TrackBar_deepSleepDelay
        '
        Me.TrackBar_deepSleepDelay.AutoSize = False
        Me.TrackBar_deepSleepDelay.LargeChange = 1
        Me.TrackBar_deepSleepDelay.Maximum = 3600
        Me.TrackBar_deepSleepDelay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_deepSleepDelay.Location = New System.Drawing.Point(160, 2)
        Me.TrackBar_deepSleepDelay.Name = "TrackBar_deepSleepDelay"
        Me.TrackBar_deepSleepDelay.Size = New System.Drawing.Size(200, 25)
        Me.TrackBar_deepSleepDelay.TabIndex = 1
        '
        'NumericUpDown_deepSleepDelay
        '
        Me.NumericUpDown_deepSleepDelay.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_deepSleepDelay.Location = New System.Drawing.Point(370, 4)
        Me.NumericUpDown_deepSleepDelay.Name = "NumericUpDown_deepSleepDelay"
        Me.NumericUpDown_deepSleepDelay.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown_deepSleepDelay.TabIndex = 2
        '
        'Label_value_deepSleepDelay
        '
        Me.Label_value_deepSleepDelay.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_deepSleepDelay.Location = New System.Drawing.Point(455, 7)
        Me.Label_value_deepSleepDelay.Name = "Label_value_deepSleepDelay"
        Me.Label_value_deepSleepDelay.Size = New System.Drawing.Size(100, 16)
        Me.Label_value_deepSleepDelay.TabIndex = 3
        '
        'Label_range_deepSleepDelay
        '
        Me.Label_range_deepSleepDelay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_deepSleepDelay.Location = New System.Drawing.Point(560, 7)
        Me.Label_range_deepSleepDelay.Name = "Label_range_deepSleepDelay"
        Me.Label_range_deepSleepDelay.Size = New System.Drawing.Size(95, 16)
        Me.Label_range_deepSleepDelay.TabIndex = 4
        Me.Label_range_deepSleepDelay.Text = "(0-3600)s"
        '
        'Frm_Module
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 300)
        Me.Controls.Add(Me.GroupBox_module)
        Me.Name = "Frm_Module"
        Me.Text = "Frm_Module"
        Me.Panel_deepSleepDelay.ResumeLayout(False)
        Me.Panel_bootScreenDelay.ResumeLayout(False)
        Me.Panel_address.ResumeLayout(False)
        Me.GroupBox_module.ResumeLayout(False)
        Me.GroupBox_module.PerformLayout()
        CType(Me.TrackBar_address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_password, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_bootScreenDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_bootScreenDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_deepSleepDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_deepSleepDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_module As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_address As System.Windows.Forms.Panel
    Friend WithEvents Label_name_address As System.Windows.Forms.Label
    Friend WithEvents TrackBar_address As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_address As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_address As System.Windows.Forms.Label
    Friend WithEvents Label_range_address As System.Windows.Forms.Label
    Friend WithEvents Label_name_language As System.Windows.Forms.Label
    Friend WithEvents ComboBox_language As System.Windows.Forms.ComboBox
    Friend WithEvents Label_name_powerMode As System.Windows.Forms.Label
    Friend WithEvents ComboBox_powerMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label_name_password As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_password As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_range_password As System.Windows.Forms.Label
    Friend WithEvents CheckBox_bootScreen As System.Windows.Forms.CheckBox
    Friend WithEvents Button_bootPicture As System.Windows.Forms.Button
    Friend WithEvents Panel_bootScreenDelay As System.Windows.Forms.Panel
    Friend WithEvents Label_name_bootScreenDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_bootScreenDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_bootScreenDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_bootScreenDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_bootScreenDelay As System.Windows.Forms.Label
    Friend WithEvents CheckBox_deepSleep As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_deepSleepDelay As System.Windows.Forms.Panel
    Friend WithEvents Label_name_deepSleepDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_deepSleepDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_deepSleepDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_deepSleepDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_deepSleepDelay As System.Windows.Forms.Label
End Class
