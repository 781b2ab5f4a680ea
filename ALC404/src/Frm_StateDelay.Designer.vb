<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_StateDelay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_StateDelay))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox_otherTimer = New System.Windows.Forms.GroupBox
        Me.OtherTimer_TrackBar2 = New System.Windows.Forms.TrackBar
        Me.TrackBar_dropSpeedPulse = New System.Windows.Forms.TrackBar
        Me.TrackBar_riseSpeedPulse = New System.Windows.Forms.TrackBar
        Me.NumericUpDown_dropSpeedPulse = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_riseSpeedPulse = New System.Windows.Forms.NumericUpDown
        Me.OtherTimer_NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.OtherTimer_NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.OtherTimer_TrackBar3 = New System.Windows.Forms.TrackBar
        Me.OtherTimer_Name_Label02 = New System.Windows.Forms.Label
        Me.OtherTimer_Name_Label03 = New System.Windows.Forms.Label
        Me.Label_name_riseSpeedPulse = New System.Windows.Forms.Label
        Me.Label_name_dropSpeedPulse = New System.Windows.Forms.Label
        Me.Label_range_dropSpeedPulse = New System.Windows.Forms.Label
        Me.Label_value_dropSpeedPulse = New System.Windows.Forms.Label
        Me.Label_range_riseSpeedPulse = New System.Windows.Forms.Label
        Me.Label_value_riseSpeedPulse = New System.Windows.Forms.Label
        Me.OtherTimer_Range_Label03 = New System.Windows.Forms.Label
        Me.OtherTimer_Label3 = New System.Windows.Forms.Label
        Me.Label_unit_dropSpeedPulse = New System.Windows.Forms.Label
        Me.OtherTimer_Range_Label02 = New System.Windows.Forms.Label
        Me.Label_unit_riseSpeedPulse = New System.Windows.Forms.Label
        Me.OtherTimer_Label2 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.GroupBox_stopTimer = New System.Windows.Forms.GroupBox
        Me.OtherTimer_TrackBar6 = New System.Windows.Forms.TrackBar
        Me.StopTimer_NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.OtherTimer_NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.StopTimer_NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.OtherTimer_Name_Label06 = New System.Windows.Forms.Label
        Me.OtherTimer_Range_Label06 = New System.Windows.Forms.Label
        Me.StopTimer_NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.OtherTimer_Label6 = New System.Windows.Forms.Label
        Me.StopTimer_NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label37 = New System.Windows.Forms.Label
        Me.StopTimer_TrackBar4 = New System.Windows.Forms.TrackBar
        Me.StopTimer_TrackBar3 = New System.Windows.Forms.TrackBar
        Me.StopTimer_TrackBar2 = New System.Windows.Forms.TrackBar
        Me.StopTimer_Name_Label02 = New System.Windows.Forms.Label
        Me.StopTimer_Name_Label03 = New System.Windows.Forms.Label
        Me.StopTimer_Name_Label04 = New System.Windows.Forms.Label
        Me.StopTimer_TrackBar1 = New System.Windows.Forms.TrackBar
        Me.StopTimer_Name_Label01 = New System.Windows.Forms.Label
        Me.StopTimer_Range_Label04 = New System.Windows.Forms.Label
        Me.StopTimer_Label4 = New System.Windows.Forms.Label
        Me.StopTimer_Range_Label03 = New System.Windows.Forms.Label
        Me.StopTimer_Label3 = New System.Windows.Forms.Label
        Me.StopTimer_Range_Label02 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.StopTimer_Label2 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.StopTimer_Range_Label01 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.StopTimer_Label1 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.GroupBox_startTimer = New System.Windows.Forms.GroupBox
        Me.StartTimer_NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.StartTimer_NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.StartTimer_NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.StartTimer_NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.StartTimer_NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.StartTimer_NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.StartTimer_NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.StartTimer_TrackBar7 = New System.Windows.Forms.TrackBar
        Me.StartTimer_TrackBar6 = New System.Windows.Forms.TrackBar
        Me.StartTimer_TrackBar5 = New System.Windows.Forms.TrackBar
        Me.StartTimer_TrackBar4 = New System.Windows.Forms.TrackBar
        Me.StartTimer_TrackBar3 = New System.Windows.Forms.TrackBar
        Me.StartTimer_TrackBar2 = New System.Windows.Forms.TrackBar
        Me.StartTimer_Name_Label04 = New System.Windows.Forms.Label
        Me.Label_name_startDelay = New System.Windows.Forms.Label
        Me.StartTimer_Name_Label02 = New System.Windows.Forms.Label
        Me.StartTimer_Name_Label03 = New System.Windows.Forms.Label
        Me.StartTimer_Name_Label05 = New System.Windows.Forms.Label
        Me.StartTimer_Name_Label06 = New System.Windows.Forms.Label
        Me.StartTimer_Name_Label07 = New System.Windows.Forms.Label
        Me.StartTimer_Label7 = New System.Windows.Forms.Label
        Me.StartTimer_Label6 = New System.Windows.Forms.Label
        Me.StartTimer_Range_Label07 = New System.Windows.Forms.Label
        Me.StartTimer_Label5 = New System.Windows.Forms.Label
        Me.StartTimer_Range_Label06 = New System.Windows.Forms.Label
        Me.StartTimer_Label4 = New System.Windows.Forms.Label
        Me.StartTimer_Range_Label05 = New System.Windows.Forms.Label
        Me.StartTimer_Label3 = New System.Windows.Forms.Label
        Me.StartTimer_Range_Label04 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.StartTimer_Label2 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.StartTimer_Range_Label03 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.StartTimer_Range_Label02 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.StartTimer_Label1 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.StartTimer_TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label41 = New System.Windows.Forms.Label
        Me.StartTimer_Range_Label01 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox_otherTimer.SuspendLayout()
        CType(Me.OtherTimer_TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_dropSpeedPulse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_riseSpeedPulse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_dropSpeedPulse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_riseSpeedPulse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherTimer_NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherTimer_NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherTimer_TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_stopTimer.SuspendLayout()
        CType(Me.OtherTimer_TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopTimer_NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherTimer_NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopTimer_NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopTimer_NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopTimer_NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopTimer_TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopTimer_TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopTimer_TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopTimer_TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_startTimer.SuspendLayout()
        CType(Me.StartTimer_NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_TrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTimer_TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox_otherTimer)
        Me.Panel1.Controls.Add(Me.GroupBox_stopTimer)
        Me.Panel1.Controls.Add(Me.GroupBox_startTimer)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox_otherTimer
        '
        Me.GroupBox_otherTimer.Controls.Add(Me.OtherTimer_TrackBar2)
        Me.GroupBox_otherTimer.Controls.Add(Me.TrackBar_dropSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.TrackBar_riseSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.NumericUpDown_dropSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.NumericUpDown_riseSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.OtherTimer_NumericUpDown3)
        Me.GroupBox_otherTimer.Controls.Add(Me.OtherTimer_NumericUpDown2)
        Me.GroupBox_otherTimer.Controls.Add(Me.OtherTimer_TrackBar3)
        Me.GroupBox_otherTimer.Controls.Add(Me.OtherTimer_Name_Label02)
        Me.GroupBox_otherTimer.Controls.Add(Me.OtherTimer_Name_Label03)
        Me.GroupBox_otherTimer.Controls.Add(Me.Label_name_riseSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.Label_name_dropSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.Label_range_dropSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.Label_value_dropSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.Label_range_riseSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.Label_value_riseSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.OtherTimer_Range_Label03)
        Me.GroupBox_otherTimer.Controls.Add(Me.OtherTimer_Label3)
        Me.GroupBox_otherTimer.Controls.Add(Me.Label_unit_dropSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.OtherTimer_Range_Label02)
        Me.GroupBox_otherTimer.Controls.Add(Me.Label_unit_riseSpeedPulse)
        Me.GroupBox_otherTimer.Controls.Add(Me.OtherTimer_Label2)
        Me.GroupBox_otherTimer.Controls.Add(Me.Label80)
        Me.GroupBox_otherTimer.Controls.Add(Me.Label82)
        resources.ApplyResources(Me.GroupBox_otherTimer, "GroupBox_otherTimer")
        Me.GroupBox_otherTimer.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_otherTimer.Name = "GroupBox_otherTimer"
        Me.GroupBox_otherTimer.TabStop = False
        '
        'OtherTimer_TrackBar2
        '
        resources.ApplyResources(Me.OtherTimer_TrackBar2, "OtherTimer_TrackBar2")
        Me.OtherTimer_TrackBar2.LargeChange = 1
        Me.OtherTimer_TrackBar2.Maximum = 3600
        Me.OtherTimer_TrackBar2.Minimum = 1
        Me.OtherTimer_TrackBar2.Name = "OtherTimer_TrackBar2"
        Me.OtherTimer_TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.OtherTimer_TrackBar2.Value = 3
        '
        'TrackBar_dropSpeedPulse
        '
        resources.ApplyResources(Me.TrackBar_dropSpeedPulse, "TrackBar_dropSpeedPulse")
        Me.TrackBar_dropSpeedPulse.LargeChange = 1
        Me.TrackBar_dropSpeedPulse.Maximum = 300
        Me.TrackBar_dropSpeedPulse.Minimum = 1
        Me.TrackBar_dropSpeedPulse.Name = "TrackBar_dropSpeedPulse"
        Me.TrackBar_dropSpeedPulse.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_dropSpeedPulse.Value = 1
        '
        'TrackBar_riseSpeedPulse
        '
        resources.ApplyResources(Me.TrackBar_riseSpeedPulse, "TrackBar_riseSpeedPulse")
        Me.TrackBar_riseSpeedPulse.LargeChange = 1
        Me.TrackBar_riseSpeedPulse.Maximum = 300
        Me.TrackBar_riseSpeedPulse.Minimum = 1
        Me.TrackBar_riseSpeedPulse.Name = "TrackBar_riseSpeedPulse"
        Me.TrackBar_riseSpeedPulse.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_riseSpeedPulse.Value = 1
        '
        'NumericUpDown_dropSpeedPulse
        '
        Me.NumericUpDown_dropSpeedPulse.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_dropSpeedPulse, "NumericUpDown_dropSpeedPulse")
        Me.NumericUpDown_dropSpeedPulse.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_dropSpeedPulse.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown_dropSpeedPulse.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_dropSpeedPulse.Name = "NumericUpDown_dropSpeedPulse"
        Me.NumericUpDown_dropSpeedPulse.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'NumericUpDown_riseSpeedPulse
        '
        Me.NumericUpDown_riseSpeedPulse.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown_riseSpeedPulse, "NumericUpDown_riseSpeedPulse")
        Me.NumericUpDown_riseSpeedPulse.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_riseSpeedPulse.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown_riseSpeedPulse.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_riseSpeedPulse.Name = "NumericUpDown_riseSpeedPulse"
        Me.NumericUpDown_riseSpeedPulse.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'OtherTimer_NumericUpDown3
        '
        resources.ApplyResources(Me.OtherTimer_NumericUpDown3, "OtherTimer_NumericUpDown3")
        Me.OtherTimer_NumericUpDown3.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.OtherTimer_NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.OtherTimer_NumericUpDown3.Name = "OtherTimer_NumericUpDown3"
        Me.OtherTimer_NumericUpDown3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'OtherTimer_NumericUpDown2
        '
        resources.ApplyResources(Me.OtherTimer_NumericUpDown2, "OtherTimer_NumericUpDown2")
        Me.OtherTimer_NumericUpDown2.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.OtherTimer_NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.OtherTimer_NumericUpDown2.Name = "OtherTimer_NumericUpDown2"
        Me.OtherTimer_NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OtherTimer_TrackBar3
        '
        resources.ApplyResources(Me.OtherTimer_TrackBar3, "OtherTimer_TrackBar3")
        Me.OtherTimer_TrackBar3.LargeChange = 1
        Me.OtherTimer_TrackBar3.Maximum = 300
        Me.OtherTimer_TrackBar3.Minimum = 1
        Me.OtherTimer_TrackBar3.Name = "OtherTimer_TrackBar3"
        Me.OtherTimer_TrackBar3.TickStyle = System.Windows.Forms.TickStyle.None
        Me.OtherTimer_TrackBar3.Value = 1
        '
        'OtherTimer_Name_Label02
        '
        resources.ApplyResources(Me.OtherTimer_Name_Label02, "OtherTimer_Name_Label02")
        Me.OtherTimer_Name_Label02.ForeColor = System.Drawing.Color.Black
        Me.OtherTimer_Name_Label02.Name = "OtherTimer_Name_Label02"
        '
        'OtherTimer_Name_Label03
        '
        resources.ApplyResources(Me.OtherTimer_Name_Label03, "OtherTimer_Name_Label03")
        Me.OtherTimer_Name_Label03.ForeColor = System.Drawing.Color.Black
        Me.OtherTimer_Name_Label03.Name = "OtherTimer_Name_Label03"
        '
        'Label_name_riseSpeedPulse
        '
        resources.ApplyResources(Me.Label_name_riseSpeedPulse, "Label_name_riseSpeedPulse")
        Me.Label_name_riseSpeedPulse.ForeColor = System.Drawing.Color.Black
        Me.Label_name_riseSpeedPulse.Name = "Label_name_riseSpeedPulse"
        '
        'Label_name_dropSpeedPulse
        '
        resources.ApplyResources(Me.Label_name_dropSpeedPulse, "Label_name_dropSpeedPulse")
        Me.Label_name_dropSpeedPulse.ForeColor = System.Drawing.Color.Black
        Me.Label_name_dropSpeedPulse.Name = "Label_name_dropSpeedPulse"
        '
        'Label_range_dropSpeedPulse
        '
        resources.ApplyResources(Me.Label_range_dropSpeedPulse, "Label_range_dropSpeedPulse")
        Me.Label_range_dropSpeedPulse.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_dropSpeedPulse.Name = "Label_range_dropSpeedPulse"
        '
        'Label_value_dropSpeedPulse
        '
        resources.ApplyResources(Me.Label_value_dropSpeedPulse, "Label_value_dropSpeedPulse")
        Me.Label_value_dropSpeedPulse.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_dropSpeedPulse.Name = "Label_value_dropSpeedPulse"
        '
        'Label_range_riseSpeedPulse
        '
        resources.ApplyResources(Me.Label_range_riseSpeedPulse, "Label_range_riseSpeedPulse")
        Me.Label_range_riseSpeedPulse.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_riseSpeedPulse.Name = "Label_range_riseSpeedPulse"
        '
        'Label_value_riseSpeedPulse
        '
        resources.ApplyResources(Me.Label_value_riseSpeedPulse, "Label_value_riseSpeedPulse")
        Me.Label_value_riseSpeedPulse.ForeColor = System.Drawing.Color.Sienna
        Me.Label_value_riseSpeedPulse.Name = "Label_value_riseSpeedPulse"
        '
        'OtherTimer_Range_Label03
        '
        resources.ApplyResources(Me.OtherTimer_Range_Label03, "OtherTimer_Range_Label03")
        Me.OtherTimer_Range_Label03.ForeColor = System.Drawing.Color.Blue
        Me.OtherTimer_Range_Label03.Name = "OtherTimer_Range_Label03"
        '
        'OtherTimer_Label3
        '
        resources.ApplyResources(Me.OtherTimer_Label3, "OtherTimer_Label3")
        Me.OtherTimer_Label3.ForeColor = System.Drawing.Color.Sienna
        Me.OtherTimer_Label3.Name = "OtherTimer_Label3"
        '
        'Label_unit_dropSpeedPulse
        '
        resources.ApplyResources(Me.Label_unit_dropSpeedPulse, "Label_unit_dropSpeedPulse")
        Me.Label_unit_dropSpeedPulse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_dropSpeedPulse.Name = "Label_unit_dropSpeedPulse"
        '
        'OtherTimer_Range_Label02
        '
        resources.ApplyResources(Me.OtherTimer_Range_Label02, "OtherTimer_Range_Label02")
        Me.OtherTimer_Range_Label02.ForeColor = System.Drawing.Color.Blue
        Me.OtherTimer_Range_Label02.Name = "OtherTimer_Range_Label02"
        '
        'Label_unit_riseSpeedPulse
        '
        resources.ApplyResources(Me.Label_unit_riseSpeedPulse, "Label_unit_riseSpeedPulse")
        Me.Label_unit_riseSpeedPulse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_unit_riseSpeedPulse.Name = "Label_unit_riseSpeedPulse"
        '
        'OtherTimer_Label2
        '
        resources.ApplyResources(Me.OtherTimer_Label2, "OtherTimer_Label2")
        Me.OtherTimer_Label2.ForeColor = System.Drawing.Color.Sienna
        Me.OtherTimer_Label2.Name = "OtherTimer_Label2"
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label80.Name = "Label80"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label82.Name = "Label82"
        '
        'GroupBox_stopTimer
        '
        Me.GroupBox_stopTimer.Controls.Add(Me.OtherTimer_TrackBar6)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_NumericUpDown4)
        Me.GroupBox_stopTimer.Controls.Add(Me.OtherTimer_NumericUpDown6)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_NumericUpDown3)
        Me.GroupBox_stopTimer.Controls.Add(Me.OtherTimer_Name_Label06)
        Me.GroupBox_stopTimer.Controls.Add(Me.OtherTimer_Range_Label06)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_NumericUpDown2)
        Me.GroupBox_stopTimer.Controls.Add(Me.OtherTimer_Label6)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_NumericUpDown1)
        Me.GroupBox_stopTimer.Controls.Add(Me.Label37)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_TrackBar4)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_TrackBar3)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_TrackBar2)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Name_Label02)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Name_Label03)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Name_Label04)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_TrackBar1)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Name_Label01)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Range_Label04)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Label4)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Range_Label03)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Label3)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Range_Label02)
        Me.GroupBox_stopTimer.Controls.Add(Me.Label50)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Label2)
        Me.GroupBox_stopTimer.Controls.Add(Me.Label49)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Range_Label01)
        Me.GroupBox_stopTimer.Controls.Add(Me.Label48)
        Me.GroupBox_stopTimer.Controls.Add(Me.StopTimer_Label1)
        Me.GroupBox_stopTimer.Controls.Add(Me.Label47)
        resources.ApplyResources(Me.GroupBox_stopTimer, "GroupBox_stopTimer")
        Me.GroupBox_stopTimer.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_stopTimer.Name = "GroupBox_stopTimer"
        Me.GroupBox_stopTimer.TabStop = False
        '
        'OtherTimer_TrackBar6
        '
        resources.ApplyResources(Me.OtherTimer_TrackBar6, "OtherTimer_TrackBar6")
        Me.OtherTimer_TrackBar6.LargeChange = 1
        Me.OtherTimer_TrackBar6.Maximum = 3600
        Me.OtherTimer_TrackBar6.Name = "OtherTimer_TrackBar6"
        Me.OtherTimer_TrackBar6.TickStyle = System.Windows.Forms.TickStyle.None
        Me.OtherTimer_TrackBar6.Value = 1
        '
        'StopTimer_NumericUpDown4
        '
        resources.ApplyResources(Me.StopTimer_NumericUpDown4, "StopTimer_NumericUpDown4")
        Me.StopTimer_NumericUpDown4.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.StopTimer_NumericUpDown4.Name = "StopTimer_NumericUpDown4"
        '
        'OtherTimer_NumericUpDown6
        '
        resources.ApplyResources(Me.OtherTimer_NumericUpDown6, "OtherTimer_NumericUpDown6")
        Me.OtherTimer_NumericUpDown6.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.OtherTimer_NumericUpDown6.Name = "OtherTimer_NumericUpDown6"
        Me.OtherTimer_NumericUpDown6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'StopTimer_NumericUpDown3
        '
        resources.ApplyResources(Me.StopTimer_NumericUpDown3, "StopTimer_NumericUpDown3")
        Me.StopTimer_NumericUpDown3.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.StopTimer_NumericUpDown3.Name = "StopTimer_NumericUpDown3"
        '
        'OtherTimer_Name_Label06
        '
        resources.ApplyResources(Me.OtherTimer_Name_Label06, "OtherTimer_Name_Label06")
        Me.OtherTimer_Name_Label06.ForeColor = System.Drawing.Color.Black
        Me.OtherTimer_Name_Label06.Name = "OtherTimer_Name_Label06"
        '
        'OtherTimer_Range_Label06
        '
        resources.ApplyResources(Me.OtherTimer_Range_Label06, "OtherTimer_Range_Label06")
        Me.OtherTimer_Range_Label06.ForeColor = System.Drawing.Color.Blue
        Me.OtherTimer_Range_Label06.Name = "OtherTimer_Range_Label06"
        '
        'StopTimer_NumericUpDown2
        '
        resources.ApplyResources(Me.StopTimer_NumericUpDown2, "StopTimer_NumericUpDown2")
        Me.StopTimer_NumericUpDown2.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.StopTimer_NumericUpDown2.Name = "StopTimer_NumericUpDown2"
        '
        'OtherTimer_Label6
        '
        resources.ApplyResources(Me.OtherTimer_Label6, "OtherTimer_Label6")
        Me.OtherTimer_Label6.ForeColor = System.Drawing.Color.Sienna
        Me.OtherTimer_Label6.Name = "OtherTimer_Label6"
        '
        'StopTimer_NumericUpDown1
        '
        resources.ApplyResources(Me.StopTimer_NumericUpDown1, "StopTimer_NumericUpDown1")
        Me.StopTimer_NumericUpDown1.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.StopTimer_NumericUpDown1.Name = "StopTimer_NumericUpDown1"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label37.Name = "Label37"
        '
        'StopTimer_TrackBar4
        '
        resources.ApplyResources(Me.StopTimer_TrackBar4, "StopTimer_TrackBar4")
        Me.StopTimer_TrackBar4.LargeChange = 1
        Me.StopTimer_TrackBar4.Maximum = 3600
        Me.StopTimer_TrackBar4.Name = "StopTimer_TrackBar4"
        Me.StopTimer_TrackBar4.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'StopTimer_TrackBar3
        '
        resources.ApplyResources(Me.StopTimer_TrackBar3, "StopTimer_TrackBar3")
        Me.StopTimer_TrackBar3.LargeChange = 1
        Me.StopTimer_TrackBar3.Maximum = 3600
        Me.StopTimer_TrackBar3.Name = "StopTimer_TrackBar3"
        Me.StopTimer_TrackBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'StopTimer_TrackBar2
        '
        resources.ApplyResources(Me.StopTimer_TrackBar2, "StopTimer_TrackBar2")
        Me.StopTimer_TrackBar2.LargeChange = 1
        Me.StopTimer_TrackBar2.Maximum = 3600
        Me.StopTimer_TrackBar2.Name = "StopTimer_TrackBar2"
        Me.StopTimer_TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.StopTimer_TrackBar2.Value = 3
        '
        'StopTimer_Name_Label02
        '
        resources.ApplyResources(Me.StopTimer_Name_Label02, "StopTimer_Name_Label02")
        Me.StopTimer_Name_Label02.ForeColor = System.Drawing.Color.Black
        Me.StopTimer_Name_Label02.Name = "StopTimer_Name_Label02"
        '
        'StopTimer_Name_Label03
        '
        resources.ApplyResources(Me.StopTimer_Name_Label03, "StopTimer_Name_Label03")
        Me.StopTimer_Name_Label03.ForeColor = System.Drawing.Color.Black
        Me.StopTimer_Name_Label03.Name = "StopTimer_Name_Label03"
        '
        'StopTimer_Name_Label04
        '
        resources.ApplyResources(Me.StopTimer_Name_Label04, "StopTimer_Name_Label04")
        Me.StopTimer_Name_Label04.ForeColor = System.Drawing.Color.Black
        Me.StopTimer_Name_Label04.Name = "StopTimer_Name_Label04"
        '
        'StopTimer_TrackBar1
        '
        resources.ApplyResources(Me.StopTimer_TrackBar1, "StopTimer_TrackBar1")
        Me.StopTimer_TrackBar1.LargeChange = 1
        Me.StopTimer_TrackBar1.Maximum = 3600
        Me.StopTimer_TrackBar1.Name = "StopTimer_TrackBar1"
        Me.StopTimer_TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'StopTimer_Name_Label01
        '
        resources.ApplyResources(Me.StopTimer_Name_Label01, "StopTimer_Name_Label01")
        Me.StopTimer_Name_Label01.ForeColor = System.Drawing.Color.Black
        Me.StopTimer_Name_Label01.Name = "StopTimer_Name_Label01"
        '
        'StopTimer_Range_Label04
        '
        resources.ApplyResources(Me.StopTimer_Range_Label04, "StopTimer_Range_Label04")
        Me.StopTimer_Range_Label04.ForeColor = System.Drawing.Color.Blue
        Me.StopTimer_Range_Label04.Name = "StopTimer_Range_Label04"
        '
        'StopTimer_Label4
        '
        resources.ApplyResources(Me.StopTimer_Label4, "StopTimer_Label4")
        Me.StopTimer_Label4.ForeColor = System.Drawing.Color.Sienna
        Me.StopTimer_Label4.Name = "StopTimer_Label4"
        '
        'StopTimer_Range_Label03
        '
        resources.ApplyResources(Me.StopTimer_Range_Label03, "StopTimer_Range_Label03")
        Me.StopTimer_Range_Label03.ForeColor = System.Drawing.Color.Blue
        Me.StopTimer_Range_Label03.Name = "StopTimer_Range_Label03"
        '
        'StopTimer_Label3
        '
        resources.ApplyResources(Me.StopTimer_Label3, "StopTimer_Label3")
        Me.StopTimer_Label3.ForeColor = System.Drawing.Color.Sienna
        Me.StopTimer_Label3.Name = "StopTimer_Label3"
        '
        'StopTimer_Range_Label02
        '
        resources.ApplyResources(Me.StopTimer_Range_Label02, "StopTimer_Range_Label02")
        Me.StopTimer_Range_Label02.ForeColor = System.Drawing.Color.Blue
        Me.StopTimer_Range_Label02.Name = "StopTimer_Range_Label02"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label50.Name = "Label50"
        '
        'StopTimer_Label2
        '
        resources.ApplyResources(Me.StopTimer_Label2, "StopTimer_Label2")
        Me.StopTimer_Label2.ForeColor = System.Drawing.Color.Sienna
        Me.StopTimer_Label2.Name = "StopTimer_Label2"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label49.Name = "Label49"
        '
        'StopTimer_Range_Label01
        '
        resources.ApplyResources(Me.StopTimer_Range_Label01, "StopTimer_Range_Label01")
        Me.StopTimer_Range_Label01.ForeColor = System.Drawing.Color.Blue
        Me.StopTimer_Range_Label01.Name = "StopTimer_Range_Label01"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label48.Name = "Label48"
        '
        'StopTimer_Label1
        '
        resources.ApplyResources(Me.StopTimer_Label1, "StopTimer_Label1")
        Me.StopTimer_Label1.ForeColor = System.Drawing.Color.Sienna
        Me.StopTimer_Label1.Name = "StopTimer_Label1"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label47.Name = "Label47"
        '
        'GroupBox_startTimer
        '
        Me.GroupBox_startTimer.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox_startTimer.Controls.Add(Me.TrackBar1)
        Me.GroupBox_startTimer.Controls.Add(Me.Label1)
        Me.GroupBox_startTimer.Controls.Add(Me.Label2)
        Me.GroupBox_startTimer.Controls.Add(Me.Label3)
        Me.GroupBox_startTimer.Controls.Add(Me.Label4)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_NumericUpDown7)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_NumericUpDown6)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_NumericUpDown5)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_NumericUpDown4)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_NumericUpDown3)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_NumericUpDown2)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_NumericUpDown1)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_TrackBar7)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_TrackBar6)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_TrackBar5)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_TrackBar4)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_TrackBar3)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_TrackBar2)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Name_Label04)
        Me.GroupBox_startTimer.Controls.Add(Me.Label_name_startDelay)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Name_Label02)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Name_Label03)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Name_Label05)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Name_Label06)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Name_Label07)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Label7)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Label6)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Range_Label07)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Label5)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Range_Label06)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Label4)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Range_Label05)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Label3)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Range_Label04)
        Me.GroupBox_startTimer.Controls.Add(Me.Label46)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Label2)
        Me.GroupBox_startTimer.Controls.Add(Me.Label45)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Range_Label03)
        Me.GroupBox_startTimer.Controls.Add(Me.Label44)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Range_Label02)
        Me.GroupBox_startTimer.Controls.Add(Me.Label43)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Label1)
        Me.GroupBox_startTimer.Controls.Add(Me.Label42)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_TrackBar1)
        Me.GroupBox_startTimer.Controls.Add(Me.Label41)
        Me.GroupBox_startTimer.Controls.Add(Me.StartTimer_Range_Label01)
        Me.GroupBox_startTimer.Controls.Add(Me.Label40)
        resources.ApplyResources(Me.GroupBox_startTimer, "GroupBox_startTimer")
        Me.GroupBox_startTimer.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_startTimer.Name = "GroupBox_startTimer"
        Me.GroupBox_startTimer.TabStop = False
        '
        'StartTimer_NumericUpDown7
        '
        resources.ApplyResources(Me.StartTimer_NumericUpDown7, "StartTimer_NumericUpDown7")
        Me.StartTimer_NumericUpDown7.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.StartTimer_NumericUpDown7.Name = "StartTimer_NumericUpDown7"
        '
        'StartTimer_NumericUpDown6
        '
        resources.ApplyResources(Me.StartTimer_NumericUpDown6, "StartTimer_NumericUpDown6")
        Me.StartTimer_NumericUpDown6.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.StartTimer_NumericUpDown6.Name = "StartTimer_NumericUpDown6"
        '
        'StartTimer_NumericUpDown5
        '
        resources.ApplyResources(Me.StartTimer_NumericUpDown5, "StartTimer_NumericUpDown5")
        Me.StartTimer_NumericUpDown5.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.StartTimer_NumericUpDown5.Name = "StartTimer_NumericUpDown5"
        '
        'StartTimer_NumericUpDown4
        '
        resources.ApplyResources(Me.StartTimer_NumericUpDown4, "StartTimer_NumericUpDown4")
        Me.StartTimer_NumericUpDown4.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.StartTimer_NumericUpDown4.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.StartTimer_NumericUpDown4.Name = "StartTimer_NumericUpDown4"
        Me.StartTimer_NumericUpDown4.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'StartTimer_NumericUpDown3
        '
        resources.ApplyResources(Me.StartTimer_NumericUpDown3, "StartTimer_NumericUpDown3")
        Me.StartTimer_NumericUpDown3.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.StartTimer_NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartTimer_NumericUpDown3.Name = "StartTimer_NumericUpDown3"
        Me.StartTimer_NumericUpDown3.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'StartTimer_NumericUpDown2
        '
        resources.ApplyResources(Me.StartTimer_NumericUpDown2, "StartTimer_NumericUpDown2")
        Me.StartTimer_NumericUpDown2.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.StartTimer_NumericUpDown2.Name = "StartTimer_NumericUpDown2"
        '
        'StartTimer_NumericUpDown1
        '
        resources.ApplyResources(Me.StartTimer_NumericUpDown1, "StartTimer_NumericUpDown1")
        Me.StartTimer_NumericUpDown1.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.StartTimer_NumericUpDown1.Name = "StartTimer_NumericUpDown1"
        '
        'StartTimer_TrackBar7
        '
        resources.ApplyResources(Me.StartTimer_TrackBar7, "StartTimer_TrackBar7")
        Me.StartTimer_TrackBar7.LargeChange = 1
        Me.StartTimer_TrackBar7.Maximum = 3600
        Me.StartTimer_TrackBar7.Name = "StartTimer_TrackBar7"
        Me.StartTimer_TrackBar7.TickStyle = System.Windows.Forms.TickStyle.None
        Me.StartTimer_TrackBar7.Value = 3
        '
        'StartTimer_TrackBar6
        '
        resources.ApplyResources(Me.StartTimer_TrackBar6, "StartTimer_TrackBar6")
        Me.StartTimer_TrackBar6.LargeChange = 1
        Me.StartTimer_TrackBar6.Maximum = 3600
        Me.StartTimer_TrackBar6.Name = "StartTimer_TrackBar6"
        Me.StartTimer_TrackBar6.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'StartTimer_TrackBar5
        '
        resources.ApplyResources(Me.StartTimer_TrackBar5, "StartTimer_TrackBar5")
        Me.StartTimer_TrackBar5.LargeChange = 1
        Me.StartTimer_TrackBar5.Maximum = 3600
        Me.StartTimer_TrackBar5.Name = "StartTimer_TrackBar5"
        Me.StartTimer_TrackBar5.TickStyle = System.Windows.Forms.TickStyle.None
        Me.StartTimer_TrackBar5.Value = 1
        '
        'StartTimer_TrackBar4
        '
        resources.ApplyResources(Me.StartTimer_TrackBar4, "StartTimer_TrackBar4")
        Me.StartTimer_TrackBar4.LargeChange = 1
        Me.StartTimer_TrackBar4.Maximum = 60
        Me.StartTimer_TrackBar4.Minimum = 3
        Me.StartTimer_TrackBar4.Name = "StartTimer_TrackBar4"
        Me.StartTimer_TrackBar4.TickStyle = System.Windows.Forms.TickStyle.None
        Me.StartTimer_TrackBar4.Value = 3
        '
        'StartTimer_TrackBar3
        '
        resources.ApplyResources(Me.StartTimer_TrackBar3, "StartTimer_TrackBar3")
        Me.StartTimer_TrackBar3.LargeChange = 1
        Me.StartTimer_TrackBar3.Maximum = 60
        Me.StartTimer_TrackBar3.Minimum = 1
        Me.StartTimer_TrackBar3.Name = "StartTimer_TrackBar3"
        Me.StartTimer_TrackBar3.TickStyle = System.Windows.Forms.TickStyle.None
        Me.StartTimer_TrackBar3.Value = 3
        '
        'StartTimer_TrackBar2
        '
        resources.ApplyResources(Me.StartTimer_TrackBar2, "StartTimer_TrackBar2")
        Me.StartTimer_TrackBar2.LargeChange = 1
        Me.StartTimer_TrackBar2.Maximum = 3600
        Me.StartTimer_TrackBar2.Name = "StartTimer_TrackBar2"
        Me.StartTimer_TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'StartTimer_Name_Label04
        '
        resources.ApplyResources(Me.StartTimer_Name_Label04, "StartTimer_Name_Label04")
        Me.StartTimer_Name_Label04.ForeColor = System.Drawing.Color.Black
        Me.StartTimer_Name_Label04.Name = "StartTimer_Name_Label04"
        '
        'Label_name_startDelay
        '
        resources.ApplyResources(Me.Label_name_startDelay, "Label_name_startDelay")
        Me.Label_name_startDelay.ForeColor = System.Drawing.Color.Black
        Me.Label_name_startDelay.Name = "Label_name_startDelay"
        '
        'StartTimer_Name_Label02
        '
        resources.ApplyResources(Me.StartTimer_Name_Label02, "StartTimer_Name_Label02")
        Me.StartTimer_Name_Label02.ForeColor = System.Drawing.Color.Black
        Me.StartTimer_Name_Label02.Name = "StartTimer_Name_Label02"
        '
        'StartTimer_Name_Label03
        '
        resources.ApplyResources(Me.StartTimer_Name_Label03, "StartTimer_Name_Label03")
        Me.StartTimer_Name_Label03.ForeColor = System.Drawing.Color.Black
        Me.StartTimer_Name_Label03.Name = "StartTimer_Name_Label03"
        '
        'StartTimer_Name_Label05
        '
        resources.ApplyResources(Me.StartTimer_Name_Label05, "StartTimer_Name_Label05")
        Me.StartTimer_Name_Label05.ForeColor = System.Drawing.Color.Black
        Me.StartTimer_Name_Label05.Name = "StartTimer_Name_Label05"
        '
        'StartTimer_Name_Label06
        '
        resources.ApplyResources(Me.StartTimer_Name_Label06, "StartTimer_Name_Label06")
        Me.StartTimer_Name_Label06.ForeColor = System.Drawing.Color.Black
        Me.StartTimer_Name_Label06.Name = "StartTimer_Name_Label06"
        '
        'StartTimer_Name_Label07
        '
        resources.ApplyResources(Me.StartTimer_Name_Label07, "StartTimer_Name_Label07")
        Me.StartTimer_Name_Label07.ForeColor = System.Drawing.Color.Black
        Me.StartTimer_Name_Label07.Name = "StartTimer_Name_Label07"
        '
        'StartTimer_Label7
        '
        resources.ApplyResources(Me.StartTimer_Label7, "StartTimer_Label7")
        Me.StartTimer_Label7.ForeColor = System.Drawing.Color.Sienna
        Me.StartTimer_Label7.Name = "StartTimer_Label7"
        '
        'StartTimer_Label6
        '
        resources.ApplyResources(Me.StartTimer_Label6, "StartTimer_Label6")
        Me.StartTimer_Label6.ForeColor = System.Drawing.Color.Sienna
        Me.StartTimer_Label6.Name = "StartTimer_Label6"
        '
        'StartTimer_Range_Label07
        '
        resources.ApplyResources(Me.StartTimer_Range_Label07, "StartTimer_Range_Label07")
        Me.StartTimer_Range_Label07.ForeColor = System.Drawing.Color.Blue
        Me.StartTimer_Range_Label07.Name = "StartTimer_Range_Label07"
        '
        'StartTimer_Label5
        '
        resources.ApplyResources(Me.StartTimer_Label5, "StartTimer_Label5")
        Me.StartTimer_Label5.ForeColor = System.Drawing.Color.Sienna
        Me.StartTimer_Label5.Name = "StartTimer_Label5"
        '
        'StartTimer_Range_Label06
        '
        resources.ApplyResources(Me.StartTimer_Range_Label06, "StartTimer_Range_Label06")
        Me.StartTimer_Range_Label06.ForeColor = System.Drawing.Color.Blue
        Me.StartTimer_Range_Label06.Name = "StartTimer_Range_Label06"
        '
        'StartTimer_Label4
        '
        resources.ApplyResources(Me.StartTimer_Label4, "StartTimer_Label4")
        Me.StartTimer_Label4.ForeColor = System.Drawing.Color.Sienna
        Me.StartTimer_Label4.Name = "StartTimer_Label4"
        '
        'StartTimer_Range_Label05
        '
        resources.ApplyResources(Me.StartTimer_Range_Label05, "StartTimer_Range_Label05")
        Me.StartTimer_Range_Label05.ForeColor = System.Drawing.Color.Blue
        Me.StartTimer_Range_Label05.Name = "StartTimer_Range_Label05"
        '
        'StartTimer_Label3
        '
        resources.ApplyResources(Me.StartTimer_Label3, "StartTimer_Label3")
        Me.StartTimer_Label3.ForeColor = System.Drawing.Color.Sienna
        Me.StartTimer_Label3.Name = "StartTimer_Label3"
        '
        'StartTimer_Range_Label04
        '
        resources.ApplyResources(Me.StartTimer_Range_Label04, "StartTimer_Range_Label04")
        Me.StartTimer_Range_Label04.ForeColor = System.Drawing.Color.Blue
        Me.StartTimer_Range_Label04.Name = "StartTimer_Range_Label04"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label46.Name = "Label46"
        '
        'StartTimer_Label2
        '
        resources.ApplyResources(Me.StartTimer_Label2, "StartTimer_Label2")
        Me.StartTimer_Label2.ForeColor = System.Drawing.Color.Sienna
        Me.StartTimer_Label2.Name = "StartTimer_Label2"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label45.Name = "Label45"
        '
        'StartTimer_Range_Label03
        '
        resources.ApplyResources(Me.StartTimer_Range_Label03, "StartTimer_Range_Label03")
        Me.StartTimer_Range_Label03.ForeColor = System.Drawing.Color.Blue
        Me.StartTimer_Range_Label03.Name = "StartTimer_Range_Label03"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label44.Name = "Label44"
        '
        'StartTimer_Range_Label02
        '
        resources.ApplyResources(Me.StartTimer_Range_Label02, "StartTimer_Range_Label02")
        Me.StartTimer_Range_Label02.ForeColor = System.Drawing.Color.Blue
        Me.StartTimer_Range_Label02.Name = "StartTimer_Range_Label02"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label43.Name = "Label43"
        '
        'StartTimer_Label1
        '
        resources.ApplyResources(Me.StartTimer_Label1, "StartTimer_Label1")
        Me.StartTimer_Label1.ForeColor = System.Drawing.Color.Sienna
        Me.StartTimer_Label1.Name = "StartTimer_Label1"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label42.Name = "Label42"
        '
        'StartTimer_TrackBar1
        '
        resources.ApplyResources(Me.StartTimer_TrackBar1, "StartTimer_TrackBar1")
        Me.StartTimer_TrackBar1.LargeChange = 1
        Me.StartTimer_TrackBar1.Maximum = 3600
        Me.StartTimer_TrackBar1.Name = "StartTimer_TrackBar1"
        Me.StartTimer_TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label41.Name = "Label41"
        '
        'StartTimer_Range_Label01
        '
        resources.ApplyResources(Me.StartTimer_Range_Label01, "StartTimer_Range_Label01")
        Me.StartTimer_Range_Label01.ForeColor = System.Drawing.Color.Blue
        Me.StartTimer_Range_Label01.Name = "StartTimer_Range_Label01"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label40.Name = "Label40"
        '
        'NumericUpDown1
        '
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TrackBar1
        '
        resources.ApplyResources(Me.TrackBar1, "TrackBar1")
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Maximum = 60
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = 1
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Sienna
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Name = "Label4"
        '
        'Frm_StateDelay
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_StateDelay"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox_otherTimer.ResumeLayout(False)
        Me.GroupBox_otherTimer.PerformLayout()
        CType(Me.OtherTimer_TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_dropSpeedPulse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_riseSpeedPulse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_dropSpeedPulse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_riseSpeedPulse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherTimer_NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherTimer_NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherTimer_TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_stopTimer.ResumeLayout(False)
        Me.GroupBox_stopTimer.PerformLayout()
        CType(Me.OtherTimer_TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopTimer_NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherTimer_NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopTimer_NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopTimer_NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopTimer_NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopTimer_TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopTimer_TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopTimer_TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopTimer_TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_startTimer.ResumeLayout(False)
        Me.GroupBox_startTimer.PerformLayout()
        CType(Me.StartTimer_NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_TrackBar7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTimer_TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents StopTimer_Range_Label04 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_Range_Label03 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_Range_Label02 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Range_Label07 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Range_Label06 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Range_Label05 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Range_Label04 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Range_Label03 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Range_Label02 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_Range_Label01 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Range_Label01 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents StopTimer_TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents StopTimer_TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents StartTimer_TrackBar6 As System.Windows.Forms.TrackBar
    Friend WithEvents StartTimer_TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents StartTimer_TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents StartTimer_TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents StartTimer_TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents StopTimer_TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents StartTimer_TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents StartTimer_Label1 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_Label1 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Label2 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Label3 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Label4 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Label5 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Label6 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Label7 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_Label2 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_Label3 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_Label4 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_Name_Label04 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_Name_Label03 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_Name_Label02 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Name_Label07 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Name_Label06 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Name_Label05 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Name_Label04 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Name_Label03 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_Name_Label02 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_Name_Label01 As System.Windows.Forms.Label
    Friend WithEvents Label_name_startDelay As System.Windows.Forms.Label
    Friend WithEvents GroupBox_startTimer As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_stopTimer As System.Windows.Forms.GroupBox
    Friend WithEvents StartTimer_NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents StartTimer_NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents StartTimer_NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents StartTimer_NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents StartTimer_NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents StopTimer_NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents StopTimer_NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents StopTimer_NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents StopTimer_NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_otherTimer As System.Windows.Forms.GroupBox
    Friend WithEvents OtherTimer_TrackBar6 As System.Windows.Forms.TrackBar
    Friend WithEvents OtherTimer_NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_dropSpeedPulse As System.Windows.Forms.TrackBar
    Friend WithEvents OtherTimer_Name_Label06 As System.Windows.Forms.Label
    Friend WithEvents OtherTimer_Range_Label06 As System.Windows.Forms.Label
    Friend WithEvents OtherTimer_Label6 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_dropSpeedPulse As System.Windows.Forms.NumericUpDown
    Friend WithEvents OtherTimer_NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents OtherTimer_NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents OtherTimer_TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents OtherTimer_TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents OtherTimer_Name_Label02 As System.Windows.Forms.Label
    Friend WithEvents OtherTimer_Name_Label03 As System.Windows.Forms.Label
    Friend WithEvents Label_name_dropSpeedPulse As System.Windows.Forms.Label
    Friend WithEvents Label_range_dropSpeedPulse As System.Windows.Forms.Label
    Friend WithEvents Label_value_dropSpeedPulse As System.Windows.Forms.Label
    Friend WithEvents OtherTimer_Range_Label03 As System.Windows.Forms.Label
    Friend WithEvents OtherTimer_Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_unit_dropSpeedPulse As System.Windows.Forms.Label
    Friend WithEvents OtherTimer_Range_Label02 As System.Windows.Forms.Label
    Friend WithEvents OtherTimer_Label2 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents StartTimer_TrackBar7 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_riseSpeedPulse As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_riseSpeedPulse As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_riseSpeedPulse As System.Windows.Forms.Label
    Friend WithEvents Label_range_riseSpeedPulse As System.Windows.Forms.Label
    Friend WithEvents Label_value_riseSpeedPulse As System.Windows.Forms.Label
    Friend WithEvents Label_unit_riseSpeedPulse As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
