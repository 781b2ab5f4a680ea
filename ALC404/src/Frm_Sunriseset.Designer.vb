<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Sunriseset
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
        Me.components = New System.ComponentModel.Container
        Me.TmrDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_City = New System.Windows.Forms.GroupBox
        Me.GroupBox_Delay = New System.Windows.Forms.GroupBox
        Me.Button_Write = New System.Windows.Forms.Button
        Me.CheckBox_CityEnable = New System.Windows.Forms.CheckBox
        Me.ComboBox_City = New System.Windows.Forms.ComboBox
        Me.TextBox_CityName = New System.Windows.Forms.TextBox
        Me.Label_name_City = New System.Windows.Forms.Label
        Me.Label_name_CityName = New System.Windows.Forms.Label
        Me.Label_name_Longitude = New System.Windows.Forms.Label
        Me.TrackBar_Longitude = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_Longitude = New System.Windows.Forms.NumericUpDown
        Me.Label_value_Longitude = New System.Windows.Forms.Label
        Me.Label_range_Longitude = New System.Windows.Forms.Label
        Me.Label_name_LongitudeMin = New System.Windows.Forms.Label
        Me.TrackBar_LongitudeMin = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_LongitudeMin = New System.Windows.Forms.NumericUpDown
        Me.Label_value_LongitudeMin = New System.Windows.Forms.Label
        Me.Label_range_LongitudeMin = New System.Windows.Forms.Label
        Me.Label_name_Latitude = New System.Windows.Forms.Label
        Me.TrackBar_Latitude = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_Latitude = New System.Windows.Forms.NumericUpDown
        Me.Label_value_Latitude = New System.Windows.Forms.Label
        Me.Label_range_Latitude = New System.Windows.Forms.Label
        Me.Label_name_LatitudeMin = New System.Windows.Forms.Label
        Me.TrackBar_LatitudeMin = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_LatitudeMin = New System.Windows.Forms.NumericUpDown
        Me.Label_value_LatitudeMin = New System.Windows.Forms.Label
        Me.Label_range_LatitudeMin = New System.Windows.Forms.Label
        Me.Label_name_TimeZone = New System.Windows.Forms.Label
        Me.TrackBar_TimeZone = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_TimeZone = New System.Windows.Forms.NumericUpDown
        Me.Label_value_TimeZone = New System.Windows.Forms.Label
        Me.Label_range_TimeZone = New System.Windows.Forms.Label
        Me.Label_name_SunriseDelay = New System.Windows.Forms.Label
        Me.TrackBar_SunriseDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_SunriseDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_value_SunriseDelay = New System.Windows.Forms.Label
        Me.Label_range_SunriseDelay = New System.Windows.Forms.Label
        Me.Label_name_SunsetDelay = New System.Windows.Forms.Label
        Me.TrackBar_SunsetDelay = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_SunsetDelay = New System.Windows.Forms.NumericUpDown
        Me.Label_value_SunsetDelay = New System.Windows.Forms.Label
        Me.Label_range_SunsetDelay = New System.Windows.Forms.Label
        Me.GroupBox_City.SuspendLayout()
        Me.GroupBox_Delay.SuspendLayout()
        CType(Me.TrackBar_Longitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Longitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_LongitudeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_LongitudeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Latitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Latitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_LatitudeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_LatitudeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_TimeZone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TimeZone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_SunriseDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SunriseDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_SunsetDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SunsetDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TmrDisplay
        '
        Me.TmrDisplay.Interval = 500
        '
        'GroupBox_City
        '
        Me.GroupBox_City.Controls.Add(Me.CheckBox_CityEnable)
        Me.GroupBox_City.Controls.Add(Me.ComboBox_City)
        Me.GroupBox_City.Controls.Add(Me.TextBox_CityName)
        Me.GroupBox_City.Controls.Add(Me.Label_name_City)
        Me.GroupBox_City.Controls.Add(Me.Label_name_CityName)
        Me.GroupBox_City.Controls.Add(Me.Label_name_Longitude)
        Me.GroupBox_City.Controls.Add(Me.TrackBar_Longitude)
        Me.GroupBox_City.Controls.Add(Me.NumericUpDown_Longitude)
        Me.GroupBox_City.Controls.Add(Me.Label_value_Longitude)
        Me.GroupBox_City.Controls.Add(Me.Label_range_Longitude)
        Me.GroupBox_City.Controls.Add(Me.Label_name_LongitudeMin)
        Me.GroupBox_City.Controls.Add(Me.TrackBar_LongitudeMin)
        Me.GroupBox_City.Controls.Add(Me.NumericUpDown_LongitudeMin)
        Me.GroupBox_City.Controls.Add(Me.Label_value_LongitudeMin)
        Me.GroupBox_City.Controls.Add(Me.Label_range_LongitudeMin)
        Me.GroupBox_City.Controls.Add(Me.Label_name_Latitude)
        Me.GroupBox_City.Controls.Add(Me.TrackBar_Latitude)
        Me.GroupBox_City.Controls.Add(Me.NumericUpDown_Latitude)
        Me.GroupBox_City.Controls.Add(Me.Label_value_Latitude)
        Me.GroupBox_City.Controls.Add(Me.Label_range_Latitude)
        Me.GroupBox_City.Controls.Add(Me.Label_name_LatitudeMin)
        Me.GroupBox_City.Controls.Add(Me.TrackBar_LatitudeMin)
        Me.GroupBox_City.Controls.Add(Me.NumericUpDown_LatitudeMin)
        Me.GroupBox_City.Controls.Add(Me.Label_value_LatitudeMin)
        Me.GroupBox_City.Controls.Add(Me.Label_range_LatitudeMin)
        Me.GroupBox_City.Controls.Add(Me.Label_name_TimeZone)
        Me.GroupBox_City.Controls.Add(Me.TrackBar_TimeZone)
        Me.GroupBox_City.Controls.Add(Me.NumericUpDown_TimeZone)
        Me.GroupBox_City.Controls.Add(Me.Label_value_TimeZone)
        Me.GroupBox_City.Controls.Add(Me.Label_range_TimeZone)
        Me.GroupBox_City.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox_City.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_City.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox_City.Name = "GroupBox_City"
        Me.GroupBox_City.Size = New System.Drawing.Size(730, 310)
        Me.GroupBox_City.TabIndex = 0
        Me.GroupBox_City.TabStop = False
        '
        'GroupBox_Delay
        '
        Me.GroupBox_Delay.Controls.Add(Me.Label_name_SunriseDelay)
        Me.GroupBox_Delay.Controls.Add(Me.TrackBar_SunriseDelay)
        Me.GroupBox_Delay.Controls.Add(Me.NumericUpDown_SunriseDelay)
        Me.GroupBox_Delay.Controls.Add(Me.Label_value_SunriseDelay)
        Me.GroupBox_Delay.Controls.Add(Me.Label_range_SunriseDelay)
        Me.GroupBox_Delay.Controls.Add(Me.Label_name_SunsetDelay)
        Me.GroupBox_Delay.Controls.Add(Me.TrackBar_SunsetDelay)
        Me.GroupBox_Delay.Controls.Add(Me.NumericUpDown_SunsetDelay)
        Me.GroupBox_Delay.Controls.Add(Me.Label_value_SunsetDelay)
        Me.GroupBox_Delay.Controls.Add(Me.Label_range_SunsetDelay)
        Me.GroupBox_Delay.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox_Delay.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_Delay.Location = New System.Drawing.Point(12, 332)
        Me.GroupBox_Delay.Name = "GroupBox_Delay"
        Me.GroupBox_Delay.Size = New System.Drawing.Size(730, 102)
        Me.GroupBox_Delay.TabIndex = 1
        Me.GroupBox_Delay.TabStop = False
        '
        'CheckBox_CityEnable
        '
        Me.CheckBox_CityEnable.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.CheckBox_CityEnable.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_CityEnable.Location = New System.Drawing.Point(15, 25)
        Me.CheckBox_CityEnable.Name = "CheckBox_CityEnable"
        Me.CheckBox_CityEnable.Size = New System.Drawing.Size(300, 22)
        Me.CheckBox_CityEnable.TabIndex = 1
        Me.CheckBox_CityEnable.UseVisualStyleBackColor = True
        '
        'ComboBox_City
        '
        Me.ComboBox_City.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_City.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.ComboBox_City.Location = New System.Drawing.Point(180, 57)
        Me.ComboBox_City.MaxDropDownItems = 15
        Me.ComboBox_City.Name = "ComboBox_City"
        Me.ComboBox_City.Size = New System.Drawing.Size(220, 24)
        Me.ComboBox_City.TabIndex = 2
        '
        'TextBox_CityName
        '
        Me.TextBox_CityName.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.TextBox_CityName.Location = New System.Drawing.Point(180, 92)
        Me.TextBox_CityName.Name = "TextBox_CityName"
        Me.TextBox_CityName.Size = New System.Drawing.Size(220, 24)
        Me.TextBox_CityName.TabIndex = 3
        '
        'Label_name_City
        '
        Me.Label_name_City.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_City.ForeColor = System.Drawing.Color.Black
        Me.Label_name_City.Location = New System.Drawing.Point(15, 60)
        Me.Label_name_City.Name = "Label_name_City"
        Me.Label_name_City.Size = New System.Drawing.Size(160, 20)
        Me.Label_name_City.TabIndex = 4
        Me.Label_name_City.Text = ""
        '
        'Label_name_CityName
        '
        Me.Label_name_CityName.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_CityName.ForeColor = System.Drawing.Color.Black
        Me.Label_name_CityName.Location = New System.Drawing.Point(15, 95)
        Me.Label_name_CityName.Name = "Label_name_CityName"
        Me.Label_name_CityName.Size = New System.Drawing.Size(160, 20)
        Me.Label_name_CityName.TabIndex = 5
        Me.Label_name_CityName.Text = ""
        '
        'Label_name_Longitude
        '
        Me.Label_name_Longitude.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_Longitude.ForeColor = System.Drawing.Color.Black
        Me.Label_name_Longitude.Location = New System.Drawing.Point(15, 130)
        Me.Label_name_Longitude.Name = "Label_name_Longitude"
        Me.Label_name_Longitude.Size = New System.Drawing.Size(160, 20)
        Me.Label_name_Longitude.TabIndex = 6
        Me.Label_name_Longitude.Text = ""
        '
        'TrackBar_Longitude
        '
        Me.TrackBar_Longitude.AutoSize = False
        Me.TrackBar_Longitude.LargeChange = 1
        Me.TrackBar_Longitude.Location = New System.Drawing.Point(180, 125)
        Me.TrackBar_Longitude.Maximum = 180
        Me.TrackBar_Longitude.Minimum = -180
        Me.TrackBar_Longitude.Name = "TrackBar_Longitude"
        Me.TrackBar_Longitude.Size = New System.Drawing.Size(220, 30)
        Me.TrackBar_Longitude.SmallChange = 1
        Me.TrackBar_Longitude.TabIndex = 7
        Me.TrackBar_Longitude.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_Longitude
        '
        Me.NumericUpDown_Longitude.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.NumericUpDown_Longitude.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_Longitude.Location = New System.Drawing.Point(410, 127)
        Me.NumericUpDown_Longitude.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown_Longitude.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown_Longitude.Name = "NumericUpDown_Longitude"
        Me.NumericUpDown_Longitude.Size = New System.Drawing.Size(70, 23)
        Me.NumericUpDown_Longitude.TabIndex = 8
        '
        'Label_value_Longitude
        '
        Me.Label_value_Longitude.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_Longitude.ForeColor = System.Drawing.Color.Green
        Me.Label_value_Longitude.Location = New System.Drawing.Point(490, 130)
        Me.Label_value_Longitude.Name = "Label_value_Longitude"
        Me.Label_value_Longitude.Size = New System.Drawing.Size(110, 20)
        Me.Label_value_Longitude.TabIndex = 9
        Me.Label_value_Longitude.Text = "0°"
        '
        'Label_range_Longitude
        '
        Me.Label_range_Longitude.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_range_Longitude.ForeColor = System.Drawing.Color.Black
        Me.Label_range_Longitude.Location = New System.Drawing.Point(605, 130)
        Me.Label_range_Longitude.Name = "Label_range_Longitude"
        Me.Label_range_Longitude.Size = New System.Drawing.Size(110, 20)
        Me.Label_range_Longitude.TabIndex = 10
        Me.Label_range_Longitude.Text = "(-180-180)°"
        '
        'Label_name_LongitudeMin
        '
        Me.Label_name_LongitudeMin.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_LongitudeMin.ForeColor = System.Drawing.Color.Black
        Me.Label_name_LongitudeMin.Location = New System.Drawing.Point(15, 166)
        Me.Label_name_LongitudeMin.Name = "Label_name_LongitudeMin"
        Me.Label_name_LongitudeMin.Size = New System.Drawing.Size(160, 20)
        Me.Label_name_LongitudeMin.TabIndex = 11
        Me.Label_name_LongitudeMin.Text = ""
        '
        'TrackBar_LongitudeMin
        '
        Me.TrackBar_LongitudeMin.AutoSize = False
        Me.TrackBar_LongitudeMin.LargeChange = 1
        Me.TrackBar_LongitudeMin.Location = New System.Drawing.Point(180, 161)
        Me.TrackBar_LongitudeMin.Maximum = 59
        Me.TrackBar_LongitudeMin.Minimum = -59
        Me.TrackBar_LongitudeMin.Name = "TrackBar_LongitudeMin"
        Me.TrackBar_LongitudeMin.Size = New System.Drawing.Size(220, 30)
        Me.TrackBar_LongitudeMin.SmallChange = 1
        Me.TrackBar_LongitudeMin.TabIndex = 12
        Me.TrackBar_LongitudeMin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_LongitudeMin
        '
        Me.NumericUpDown_LongitudeMin.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.NumericUpDown_LongitudeMin.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_LongitudeMin.Location = New System.Drawing.Point(410, 163)
        Me.NumericUpDown_LongitudeMin.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown_LongitudeMin.Minimum = New Decimal(New Integer() {59, 0, 0, -2147483648})
        Me.NumericUpDown_LongitudeMin.Name = "NumericUpDown_LongitudeMin"
        Me.NumericUpDown_LongitudeMin.Size = New System.Drawing.Size(70, 23)
        Me.NumericUpDown_LongitudeMin.TabIndex = 13
        '
        'Label_value_LongitudeMin
        '
        Me.Label_value_LongitudeMin.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_LongitudeMin.ForeColor = System.Drawing.Color.Green
        Me.Label_value_LongitudeMin.Location = New System.Drawing.Point(490, 166)
        Me.Label_value_LongitudeMin.Name = "Label_value_LongitudeMin"
        Me.Label_value_LongitudeMin.Size = New System.Drawing.Size(110, 20)
        Me.Label_value_LongitudeMin.TabIndex = 14
        Me.Label_value_LongitudeMin.Text = "0′"
        '
        'Label_range_LongitudeMin
        '
        Me.Label_range_LongitudeMin.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_range_LongitudeMin.ForeColor = System.Drawing.Color.Black
        Me.Label_range_LongitudeMin.Location = New System.Drawing.Point(605, 166)
        Me.Label_range_LongitudeMin.Name = "Label_range_LongitudeMin"
        Me.Label_range_LongitudeMin.Size = New System.Drawing.Size(110, 20)
        Me.Label_range_LongitudeMin.TabIndex = 15
        Me.Label_range_LongitudeMin.Text = "(-59-59)′"
        '
        'Label_name_Latitude
        '
        Me.Label_name_Latitude.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_Latitude.ForeColor = System.Drawing.Color.Black
        Me.Label_name_Latitude.Location = New System.Drawing.Point(15, 202)
        Me.Label_name_Latitude.Name = "Label_name_Latitude"
        Me.Label_name_Latitude.Size = New System.Drawing.Size(160, 20)
        Me.Label_name_Latitude.TabIndex = 16
        Me.Label_name_Latitude.Text = ""
        '
        'TrackBar_Latitude
        '
        Me.TrackBar_Latitude.AutoSize = False
        Me.TrackBar_Latitude.LargeChange = 1
        Me.TrackBar_Latitude.Location = New System.Drawing.Point(180, 197)
        Me.TrackBar_Latitude.Maximum = 90
        Me.TrackBar_Latitude.Minimum = -90
        Me.TrackBar_Latitude.Name = "TrackBar_Latitude"
        Me.TrackBar_Latitude.Size = New System.Drawing.Size(220, 30)
        Me.TrackBar_Latitude.SmallChange = 1
        Me.TrackBar_Latitude.TabIndex = 17
        Me.TrackBar_Latitude.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_Latitude
        '
        Me.NumericUpDown_Latitude.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.NumericUpDown_Latitude.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_Latitude.Location = New System.Drawing.Point(410, 199)
        Me.NumericUpDown_Latitude.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown_Latitude.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.NumericUpDown_Latitude.Name = "NumericUpDown_Latitude"
        Me.NumericUpDown_Latitude.Size = New System.Drawing.Size(70, 23)
        Me.NumericUpDown_Latitude.TabIndex = 18
        '
        'Label_value_Latitude
        '
        Me.Label_value_Latitude.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_Latitude.ForeColor = System.Drawing.Color.Green
        Me.Label_value_Latitude.Location = New System.Drawing.Point(490, 202)
        Me.Label_value_Latitude.Name = "Label_value_Latitude"
        Me.Label_value_Latitude.Size = New System.Drawing.Size(110, 20)
        Me.Label_value_Latitude.TabIndex = 19
        Me.Label_value_Latitude.Text = "0°"
        '
        'Label_range_Latitude
        '
        Me.Label_range_Latitude.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_range_Latitude.ForeColor = System.Drawing.Color.Black
        Me.Label_range_Latitude.Location = New System.Drawing.Point(605, 202)
        Me.Label_range_Latitude.Name = "Label_range_Latitude"
        Me.Label_range_Latitude.Size = New System.Drawing.Size(110, 20)
        Me.Label_range_Latitude.TabIndex = 20
        Me.Label_range_Latitude.Text = "(-90-90)°"
        '
        'Label_name_LatitudeMin
        '
        Me.Label_name_LatitudeMin.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_LatitudeMin.ForeColor = System.Drawing.Color.Black
        Me.Label_name_LatitudeMin.Location = New System.Drawing.Point(15, 238)
        Me.Label_name_LatitudeMin.Name = "Label_name_LatitudeMin"
        Me.Label_name_LatitudeMin.Size = New System.Drawing.Size(160, 20)
        Me.Label_name_LatitudeMin.TabIndex = 21
        Me.Label_name_LatitudeMin.Text = ""
        '
        'TrackBar_LatitudeMin
        '
        Me.TrackBar_LatitudeMin.AutoSize = False
        Me.TrackBar_LatitudeMin.LargeChange = 1
        Me.TrackBar_LatitudeMin.Location = New System.Drawing.Point(180, 233)
        Me.TrackBar_LatitudeMin.Maximum = 59
        Me.TrackBar_LatitudeMin.Minimum = -59
        Me.TrackBar_LatitudeMin.Name = "TrackBar_LatitudeMin"
        Me.TrackBar_LatitudeMin.Size = New System.Drawing.Size(220, 30)
        Me.TrackBar_LatitudeMin.SmallChange = 1
        Me.TrackBar_LatitudeMin.TabIndex = 22
        Me.TrackBar_LatitudeMin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_LatitudeMin
        '
        Me.NumericUpDown_LatitudeMin.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.NumericUpDown_LatitudeMin.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_LatitudeMin.Location = New System.Drawing.Point(410, 235)
        Me.NumericUpDown_LatitudeMin.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown_LatitudeMin.Minimum = New Decimal(New Integer() {59, 0, 0, -2147483648})
        Me.NumericUpDown_LatitudeMin.Name = "NumericUpDown_LatitudeMin"
        Me.NumericUpDown_LatitudeMin.Size = New System.Drawing.Size(70, 23)
        Me.NumericUpDown_LatitudeMin.TabIndex = 23
        '
        'Label_value_LatitudeMin
        '
        Me.Label_value_LatitudeMin.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_LatitudeMin.ForeColor = System.Drawing.Color.Green
        Me.Label_value_LatitudeMin.Location = New System.Drawing.Point(490, 238)
        Me.Label_value_LatitudeMin.Name = "Label_value_LatitudeMin"
        Me.Label_value_LatitudeMin.Size = New System.Drawing.Size(110, 20)
        Me.Label_value_LatitudeMin.TabIndex = 24
        Me.Label_value_LatitudeMin.Text = "0′"
        '
        'Label_range_LatitudeMin
        '
        Me.Label_range_LatitudeMin.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_range_LatitudeMin.ForeColor = System.Drawing.Color.Black
        Me.Label_range_LatitudeMin.Location = New System.Drawing.Point(605, 238)
        Me.Label_range_LatitudeMin.Name = "Label_range_LatitudeMin"
        Me.Label_range_LatitudeMin.Size = New System.Drawing.Size(110, 20)
        Me.Label_range_LatitudeMin.TabIndex = 25
        Me.Label_range_LatitudeMin.Text = "(-59-59)′"
        '
        'Label_name_TimeZone
        '
        Me.Label_name_TimeZone.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_TimeZone.ForeColor = System.Drawing.Color.Black
        Me.Label_name_TimeZone.Location = New System.Drawing.Point(15, 274)
        Me.Label_name_TimeZone.Name = "Label_name_TimeZone"
        Me.Label_name_TimeZone.Size = New System.Drawing.Size(160, 20)
        Me.Label_name_TimeZone.TabIndex = 26
        Me.Label_name_TimeZone.Text = ""
        '
        'TrackBar_TimeZone
        '
        Me.TrackBar_TimeZone.AutoSize = False
        Me.TrackBar_TimeZone.LargeChange = 5
        Me.TrackBar_TimeZone.Location = New System.Drawing.Point(180, 269)
        Me.TrackBar_TimeZone.Maximum = 140
        Me.TrackBar_TimeZone.Minimum = -120
        Me.TrackBar_TimeZone.Name = "TrackBar_TimeZone"
        Me.TrackBar_TimeZone.Size = New System.Drawing.Size(220, 30)
        Me.TrackBar_TimeZone.SmallChange = 5
        Me.TrackBar_TimeZone.TabIndex = 27
        Me.TrackBar_TimeZone.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_TimeZone
        '
        Me.NumericUpDown_TimeZone.DecimalPlaces = 1
        Me.NumericUpDown_TimeZone.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown_TimeZone.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.NumericUpDown_TimeZone.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_TimeZone.Location = New System.Drawing.Point(410, 271)
        Me.NumericUpDown_TimeZone.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.NumericUpDown_TimeZone.Minimum = New Decimal(New Integer() {12, 0, 0, -2147483648})
        Me.NumericUpDown_TimeZone.Name = "NumericUpDown_TimeZone"
        Me.NumericUpDown_TimeZone.Size = New System.Drawing.Size(70, 23)
        Me.NumericUpDown_TimeZone.TabIndex = 28
        '
        'Label_value_TimeZone
        '
        Me.Label_value_TimeZone.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_TimeZone.ForeColor = System.Drawing.Color.Green
        Me.Label_value_TimeZone.Location = New System.Drawing.Point(490, 274)
        Me.Label_value_TimeZone.Name = "Label_value_TimeZone"
        Me.Label_value_TimeZone.Size = New System.Drawing.Size(110, 20)
        Me.Label_value_TimeZone.TabIndex = 29
        Me.Label_value_TimeZone.Text = "UTC+0.0"
        '
        'Label_range_TimeZone
        '
        Me.Label_range_TimeZone.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_range_TimeZone.ForeColor = System.Drawing.Color.Black
        Me.Label_range_TimeZone.Location = New System.Drawing.Point(605, 274)
        Me.Label_range_TimeZone.Name = "Label_range_TimeZone"
        Me.Label_range_TimeZone.Size = New System.Drawing.Size(110, 20)
        Me.Label_range_TimeZone.TabIndex = 30
        Me.Label_range_TimeZone.Text = "(-12.0-14.0)h"
        '
        'Label_name_SunriseDelay
        '
        Me.Label_name_SunriseDelay.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_SunriseDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_SunriseDelay.Location = New System.Drawing.Point(15, 30)
        Me.Label_name_SunriseDelay.Name = "Label_name_SunriseDelay"
        Me.Label_name_SunriseDelay.Size = New System.Drawing.Size(160, 20)
        Me.Label_name_SunriseDelay.TabIndex = 31
        Me.Label_name_SunriseDelay.Text = ""
        '
        'TrackBar_SunriseDelay
        '
        Me.TrackBar_SunriseDelay.AutoSize = False
        Me.TrackBar_SunriseDelay.LargeChange = 1
        Me.TrackBar_SunriseDelay.Location = New System.Drawing.Point(180, 25)
        Me.TrackBar_SunriseDelay.Maximum = 120
        Me.TrackBar_SunriseDelay.Minimum = 0
        Me.TrackBar_SunriseDelay.Name = "TrackBar_SunriseDelay"
        Me.TrackBar_SunriseDelay.Size = New System.Drawing.Size(220, 30)
        Me.TrackBar_SunriseDelay.SmallChange = 1
        Me.TrackBar_SunriseDelay.TabIndex = 32
        Me.TrackBar_SunriseDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_SunriseDelay
        '
        Me.NumericUpDown_SunriseDelay.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.NumericUpDown_SunriseDelay.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_SunriseDelay.Location = New System.Drawing.Point(410, 27)
        Me.NumericUpDown_SunriseDelay.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDown_SunriseDelay.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown_SunriseDelay.Name = "NumericUpDown_SunriseDelay"
        Me.NumericUpDown_SunriseDelay.Size = New System.Drawing.Size(70, 23)
        Me.NumericUpDown_SunriseDelay.TabIndex = 33
        '
        'Label_value_SunriseDelay
        '
        Me.Label_value_SunriseDelay.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_SunriseDelay.ForeColor = System.Drawing.Color.Green
        Me.Label_value_SunriseDelay.Location = New System.Drawing.Point(490, 30)
        Me.Label_value_SunriseDelay.Name = "Label_value_SunriseDelay"
        Me.Label_value_SunriseDelay.Size = New System.Drawing.Size(110, 20)
        Me.Label_value_SunriseDelay.TabIndex = 34
        Me.Label_value_SunriseDelay.Text = "0s"
        '
        'Label_range_SunriseDelay
        '
        Me.Label_range_SunriseDelay.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_range_SunriseDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_range_SunriseDelay.Location = New System.Drawing.Point(605, 30)
        Me.Label_range_SunriseDelay.Name = "Label_range_SunriseDelay"
        Me.Label_range_SunriseDelay.Size = New System.Drawing.Size(110, 20)
        Me.Label_range_SunriseDelay.TabIndex = 35
        Me.Label_range_SunriseDelay.Text = "(0-120)min"
        '
        'Label_name_SunsetDelay
        '
        Me.Label_name_SunsetDelay.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_SunsetDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_SunsetDelay.Location = New System.Drawing.Point(15, 66)
        Me.Label_name_SunsetDelay.Name = "Label_name_SunsetDelay"
        Me.Label_name_SunsetDelay.Size = New System.Drawing.Size(160, 20)
        Me.Label_name_SunsetDelay.TabIndex = 36
        Me.Label_name_SunsetDelay.Text = ""
        '
        'TrackBar_SunsetDelay
        '
        Me.TrackBar_SunsetDelay.AutoSize = False
        Me.TrackBar_SunsetDelay.LargeChange = 1
        Me.TrackBar_SunsetDelay.Location = New System.Drawing.Point(180, 61)
        Me.TrackBar_SunsetDelay.Maximum = 120
        Me.TrackBar_SunsetDelay.Minimum = 0
        Me.TrackBar_SunsetDelay.Name = "TrackBar_SunsetDelay"
        Me.TrackBar_SunsetDelay.Size = New System.Drawing.Size(220, 30)
        Me.TrackBar_SunsetDelay.SmallChange = 1
        Me.TrackBar_SunsetDelay.TabIndex = 37
        Me.TrackBar_SunsetDelay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown_SunsetDelay
        '
        Me.NumericUpDown_SunsetDelay.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.NumericUpDown_SunsetDelay.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown_SunsetDelay.Location = New System.Drawing.Point(410, 63)
        Me.NumericUpDown_SunsetDelay.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDown_SunsetDelay.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown_SunsetDelay.Name = "NumericUpDown_SunsetDelay"
        Me.NumericUpDown_SunsetDelay.Size = New System.Drawing.Size(70, 23)
        Me.NumericUpDown_SunsetDelay.TabIndex = 38
        '
        'Label_value_SunsetDelay
        '
        Me.Label_value_SunsetDelay.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_SunsetDelay.ForeColor = System.Drawing.Color.Green
        Me.Label_value_SunsetDelay.Location = New System.Drawing.Point(490, 66)
        Me.Label_value_SunsetDelay.Name = "Label_value_SunsetDelay"
        Me.Label_value_SunsetDelay.Size = New System.Drawing.Size(110, 20)
        Me.Label_value_SunsetDelay.TabIndex = 39
        Me.Label_value_SunsetDelay.Text = "0s"
        '
        'Label_range_SunsetDelay
        '
        Me.Label_range_SunsetDelay.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_range_SunsetDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_range_SunsetDelay.Location = New System.Drawing.Point(605, 66)
        Me.Label_range_SunsetDelay.Name = "Label_range_SunsetDelay"
        Me.Label_range_SunsetDelay.Size = New System.Drawing.Size(110, 20)
        Me.Label_range_SunsetDelay.TabIndex = 40
        Me.Label_range_SunsetDelay.Text = "(0-120)min"
        '
        'Button_Write
        '
        Me.Button_Write.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button_Write.Location = New System.Drawing.Point(12, 444)
        Me.Button_Write.Name = "Button_Write"
        Me.Button_Write.Size = New System.Drawing.Size(220, 30)
        Me.Button_Write.TabIndex = 2
        Me.Button_Write.UseVisualStyleBackColor = True
        '
        'Frm_Sunriseset
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(760, 489)
        Me.Controls.Add(Me.Button_Write)
        Me.Controls.Add(Me.GroupBox_Delay)
        Me.Controls.Add(Me.GroupBox_City)
        Me.Name = "Frm_Sunriseset"
        Me.Text = "Frm_Sunriseset"
        Me.GroupBox_City.ResumeLayout(False)
        Me.GroupBox_City.PerformLayout()
        Me.GroupBox_Delay.ResumeLayout(False)
        CType(Me.TrackBar_Longitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Longitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_LongitudeMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_LongitudeMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Latitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Latitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_LatitudeMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_LatitudeMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_TimeZone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TimeZone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_SunriseDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SunriseDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_SunsetDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SunsetDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TmrDisplay As System.Windows.Forms.Timer
    Friend WithEvents GroupBox_City As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_Delay As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Write As System.Windows.Forms.Button
    Friend WithEvents CheckBox_CityEnable As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_City As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_CityName As System.Windows.Forms.TextBox
    Friend WithEvents Label_name_City As System.Windows.Forms.Label
    Friend WithEvents Label_name_CityName As System.Windows.Forms.Label
    Friend WithEvents Label_name_Longitude As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Longitude As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_Longitude As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_Longitude As System.Windows.Forms.Label
    Friend WithEvents Label_range_Longitude As System.Windows.Forms.Label
    Friend WithEvents Label_name_LongitudeMin As System.Windows.Forms.Label
    Friend WithEvents TrackBar_LongitudeMin As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_LongitudeMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_LongitudeMin As System.Windows.Forms.Label
    Friend WithEvents Label_range_LongitudeMin As System.Windows.Forms.Label
    Friend WithEvents Label_name_Latitude As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Latitude As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_Latitude As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_Latitude As System.Windows.Forms.Label
    Friend WithEvents Label_range_Latitude As System.Windows.Forms.Label
    Friend WithEvents Label_name_LatitudeMin As System.Windows.Forms.Label
    Friend WithEvents TrackBar_LatitudeMin As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_LatitudeMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_LatitudeMin As System.Windows.Forms.Label
    Friend WithEvents Label_range_LatitudeMin As System.Windows.Forms.Label
    Friend WithEvents Label_name_TimeZone As System.Windows.Forms.Label
    Friend WithEvents TrackBar_TimeZone As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_TimeZone As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_TimeZone As System.Windows.Forms.Label
    Friend WithEvents Label_range_TimeZone As System.Windows.Forms.Label
    Friend WithEvents Label_name_SunriseDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_SunriseDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_SunriseDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_SunriseDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_SunriseDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_SunsetDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_SunsetDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_SunsetDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_value_SunsetDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_SunsetDelay As System.Windows.Forms.Label
End Class
