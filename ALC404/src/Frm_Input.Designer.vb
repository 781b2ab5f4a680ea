<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Input
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Input))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox_InputPortSet = New System.Windows.Forms.GroupBox()
        Me.Label_index_input5 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_setType_input5 = New System.Windows.Forms.ComboBox()
        Me.Label_name_input5Delay = New System.Windows.Forms.Label()
        Me.ComboBox_string_input5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeType_input5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeAct_input5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeArea_input5 = New System.Windows.Forms.ComboBox()
        Me.Label_range_input5Delay = New System.Windows.Forms.Label()
        Me.Label_value_input5Delay = New System.Windows.Forms.Label()
        Me.TrackBar_input5Delay = New System.Windows.Forms.TrackBar()
        Me.Label_index_input4 = New System.Windows.Forms.Label()
        Me.Label_index_input3 = New System.Windows.Forms.Label()
        Me.Label_index_input2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_setType_input2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeType_input2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeAct_input2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeArea_input2 = New System.Windows.Forms.ComboBox()
        Me.Label_name_input2Delay = New System.Windows.Forms.Label()
        Me.ComboBox_string_input2 = New System.Windows.Forms.ComboBox()
        Me.Label_range_input2Delay = New System.Windows.Forms.Label()
        Me.Label_value_input2Delay = New System.Windows.Forms.Label()
        Me.TrackBar_input2Delay = New System.Windows.Forms.TrackBar()
        Me.Label_index_input1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_setType_input4 = New System.Windows.Forms.ComboBox()
        Me.Label_name_input4Delay = New System.Windows.Forms.Label()
        Me.ComboBox_string_input4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeType_input4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeAct_input4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeArea_input4 = New System.Windows.Forms.ComboBox()
        Me.Label_range_input4Delay = New System.Windows.Forms.Label()
        Me.Label_value_input4Delay = New System.Windows.Forms.Label()
        Me.TrackBar_input4Delay = New System.Windows.Forms.TrackBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_setType_input3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeType_input3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeAct_input3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeArea_input3 = New System.Windows.Forms.ComboBox()
        Me.Label_name_input3Delay = New System.Windows.Forms.Label()
        Me.ComboBox_string_input3 = New System.Windows.Forms.ComboBox()
        Me.Label_range_input3Delay = New System.Windows.Forms.Label()
        Me.Label_value_input3Delay = New System.Windows.Forms.Label()
        Me.TrackBar_input3Delay = New System.Windows.Forms.TrackBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_setType_input1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeType_input1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeAct_input1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_activeArea_input1 = New System.Windows.Forms.ComboBox()
        Me.Label_name_input1Delay = New System.Windows.Forms.Label()
        Me.ComboBox_string_input1 = New System.Windows.Forms.ComboBox()
        Me.Label_range_input1Delay = New System.Windows.Forms.Label()
        Me.Label_value_input1Delay = New System.Windows.Forms.Label()
        Me.TrackBar_input1Delay = New System.Windows.Forms.TrackBar()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox_InputPortSet.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TrackBar_input5Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar_input2Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TrackBar_input4Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBar_input3Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBar_input1Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox_InputPortSet)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox_InputPortSet
        '
        Me.GroupBox_InputPortSet.Controls.Add(Me.Label_index_input5)
        Me.GroupBox_InputPortSet.Controls.Add(Me.GroupBox6)
        Me.GroupBox_InputPortSet.Controls.Add(Me.Label_index_input4)
        Me.GroupBox_InputPortSet.Controls.Add(Me.Label_index_input3)
        Me.GroupBox_InputPortSet.Controls.Add(Me.Label_index_input2)
        Me.GroupBox_InputPortSet.Controls.Add(Me.GroupBox2)
        Me.GroupBox_InputPortSet.Controls.Add(Me.Label_index_input1)
        Me.GroupBox_InputPortSet.Controls.Add(Me.GroupBox4)
        Me.GroupBox_InputPortSet.Controls.Add(Me.GroupBox3)
        Me.GroupBox_InputPortSet.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.GroupBox_InputPortSet, "GroupBox_InputPortSet")
        Me.GroupBox_InputPortSet.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_InputPortSet.Name = "GroupBox_InputPortSet"
        Me.GroupBox_InputPortSet.TabStop = False
        '
        'Label_index_input5
        '
        resources.ApplyResources(Me.Label_index_input5, "Label_index_input5")
        Me.Label_index_input5.ForeColor = System.Drawing.Color.Black
        Me.Label_index_input5.Name = "Label_index_input5"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ComboBox_setType_input5)
        Me.GroupBox6.Controls.Add(Me.Label_name_input5Delay)
        Me.GroupBox6.Controls.Add(Me.ComboBox_string_input5)
        Me.GroupBox6.Controls.Add(Me.ComboBox_activeType_input5)
        Me.GroupBox6.Controls.Add(Me.ComboBox_activeAct_input5)
        Me.GroupBox6.Controls.Add(Me.ComboBox_activeArea_input5)
        Me.GroupBox6.Controls.Add(Me.Label_range_input5Delay)
        Me.GroupBox6.Controls.Add(Me.Label_value_input5Delay)
        Me.GroupBox6.Controls.Add(Me.TrackBar_input5Delay)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'ComboBox_setType_input5
        '
        Me.ComboBox_setType_input5.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_setType_input5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_setType_input5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_input5, "ComboBox_setType_input5")
        Me.ComboBox_setType_input5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_setType_input5.Name = "ComboBox_setType_input5"
        Me.ComboBox_setType_input5.Tag = "0"
        '
        'Label_name_input5Delay
        '
        resources.ApplyResources(Me.Label_name_input5Delay, "Label_name_input5Delay")
        Me.Label_name_input5Delay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_input5Delay.Name = "Label_name_input5Delay"
        '
        'ComboBox_string_input5
        '
        Me.ComboBox_string_input5.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_string_input5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ComboBox_string_input5, "ComboBox_string_input5")
        Me.ComboBox_string_input5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_string_input5.Name = "ComboBox_string_input5"
        '
        'ComboBox_activeType_input5
        '
        Me.ComboBox_activeType_input5.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeType_input5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeType_input5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_input5, "ComboBox_activeType_input5")
        Me.ComboBox_activeType_input5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeType_input5.Name = "ComboBox_activeType_input5"
        '
        'ComboBox_activeAct_input5
        '
        Me.ComboBox_activeAct_input5.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeAct_input5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeAct_input5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeAct_input5, "ComboBox_activeAct_input5")
        Me.ComboBox_activeAct_input5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeAct_input5.Name = "ComboBox_activeAct_input5"
        '
        'ComboBox_activeArea_input5
        '
        Me.ComboBox_activeArea_input5.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeArea_input5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeArea_input5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeArea_input5, "ComboBox_activeArea_input5")
        Me.ComboBox_activeArea_input5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeArea_input5.Name = "ComboBox_activeArea_input5"
        '
        'Label_range_input5Delay
        '
        resources.ApplyResources(Me.Label_range_input5Delay, "Label_range_input5Delay")
        Me.Label_range_input5Delay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_input5Delay.Name = "Label_range_input5Delay"
        '
        'Label_value_input5Delay
        '
        resources.ApplyResources(Me.Label_value_input5Delay, "Label_value_input5Delay")
        Me.Label_value_input5Delay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_value_input5Delay.Name = "Label_value_input5Delay"
        '
        'TrackBar_input5Delay
        '
        resources.ApplyResources(Me.TrackBar_input5Delay, "TrackBar_input5Delay")
        Me.TrackBar_input5Delay.LargeChange = 1
        Me.TrackBar_input5Delay.Maximum = 200
        Me.TrackBar_input5Delay.Name = "TrackBar_input5Delay"
        Me.TrackBar_input5Delay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_index_input4
        '
        resources.ApplyResources(Me.Label_index_input4, "Label_index_input4")
        Me.Label_index_input4.ForeColor = System.Drawing.Color.Black
        Me.Label_index_input4.Name = "Label_index_input4"
        '
        'Label_index_input3
        '
        resources.ApplyResources(Me.Label_index_input3, "Label_index_input3")
        Me.Label_index_input3.ForeColor = System.Drawing.Color.Black
        Me.Label_index_input3.Name = "Label_index_input3"
        '
        'Label_index_input2
        '
        resources.ApplyResources(Me.Label_index_input2, "Label_index_input2")
        Me.Label_index_input2.ForeColor = System.Drawing.Color.Black
        Me.Label_index_input2.Name = "Label_index_input2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox_setType_input2)
        Me.GroupBox2.Controls.Add(Me.ComboBox_activeType_input2)
        Me.GroupBox2.Controls.Add(Me.ComboBox_activeAct_input2)
        Me.GroupBox2.Controls.Add(Me.ComboBox_activeArea_input2)
        Me.GroupBox2.Controls.Add(Me.Label_name_input2Delay)
        Me.GroupBox2.Controls.Add(Me.ComboBox_string_input2)
        Me.GroupBox2.Controls.Add(Me.Label_range_input2Delay)
        Me.GroupBox2.Controls.Add(Me.Label_value_input2Delay)
        Me.GroupBox2.Controls.Add(Me.TrackBar_input2Delay)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ComboBox_setType_input2
        '
        Me.ComboBox_setType_input2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_setType_input2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_setType_input2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_input2, "ComboBox_setType_input2")
        Me.ComboBox_setType_input2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_setType_input2.Name = "ComboBox_setType_input2"
        Me.ComboBox_setType_input2.Tag = "0"
        '
        'ComboBox_activeType_input2
        '
        Me.ComboBox_activeType_input2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeType_input2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeType_input2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_input2, "ComboBox_activeType_input2")
        Me.ComboBox_activeType_input2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeType_input2.Name = "ComboBox_activeType_input2"
        '
        'ComboBox_activeAct_input2
        '
        Me.ComboBox_activeAct_input2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeAct_input2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeAct_input2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeAct_input2, "ComboBox_activeAct_input2")
        Me.ComboBox_activeAct_input2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeAct_input2.Name = "ComboBox_activeAct_input2"
        '
        'ComboBox_activeArea_input2
        '
        Me.ComboBox_activeArea_input2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeArea_input2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeArea_input2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeArea_input2, "ComboBox_activeArea_input2")
        Me.ComboBox_activeArea_input2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeArea_input2.Name = "ComboBox_activeArea_input2"
        '
        'Label_name_input2Delay
        '
        resources.ApplyResources(Me.Label_name_input2Delay, "Label_name_input2Delay")
        Me.Label_name_input2Delay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_input2Delay.Name = "Label_name_input2Delay"
        '
        'ComboBox_string_input2
        '
        Me.ComboBox_string_input2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ComboBox_string_input2, "ComboBox_string_input2")
        Me.ComboBox_string_input2.Name = "ComboBox_string_input2"
        '
        'Label_range_input2Delay
        '
        resources.ApplyResources(Me.Label_range_input2Delay, "Label_range_input2Delay")
        Me.Label_range_input2Delay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_input2Delay.Name = "Label_range_input2Delay"
        '
        'Label_value_input2Delay
        '
        resources.ApplyResources(Me.Label_value_input2Delay, "Label_value_input2Delay")
        Me.Label_value_input2Delay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_value_input2Delay.Name = "Label_value_input2Delay"
        '
        'TrackBar_input2Delay
        '
        resources.ApplyResources(Me.TrackBar_input2Delay, "TrackBar_input2Delay")
        Me.TrackBar_input2Delay.LargeChange = 1
        Me.TrackBar_input2Delay.Maximum = 200
        Me.TrackBar_input2Delay.Name = "TrackBar_input2Delay"
        Me.TrackBar_input2Delay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label_index_input1
        '
        resources.ApplyResources(Me.Label_index_input1, "Label_index_input1")
        Me.Label_index_input1.ForeColor = System.Drawing.Color.Black
        Me.Label_index_input1.Name = "Label_index_input1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox_setType_input4)
        Me.GroupBox4.Controls.Add(Me.Label_name_input4Delay)
        Me.GroupBox4.Controls.Add(Me.ComboBox_string_input4)
        Me.GroupBox4.Controls.Add(Me.ComboBox_activeType_input4)
        Me.GroupBox4.Controls.Add(Me.ComboBox_activeAct_input4)
        Me.GroupBox4.Controls.Add(Me.ComboBox_activeArea_input4)
        Me.GroupBox4.Controls.Add(Me.Label_range_input4Delay)
        Me.GroupBox4.Controls.Add(Me.Label_value_input4Delay)
        Me.GroupBox4.Controls.Add(Me.TrackBar_input4Delay)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'ComboBox_setType_input4
        '
        Me.ComboBox_setType_input4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_setType_input4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_setType_input4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_input4, "ComboBox_setType_input4")
        Me.ComboBox_setType_input4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_setType_input4.Name = "ComboBox_setType_input4"
        Me.ComboBox_setType_input4.Tag = "0"
        '
        'Label_name_input4Delay
        '
        resources.ApplyResources(Me.Label_name_input4Delay, "Label_name_input4Delay")
        Me.Label_name_input4Delay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_input4Delay.Name = "Label_name_input4Delay"
        '
        'ComboBox_string_input4
        '
        Me.ComboBox_string_input4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_string_input4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ComboBox_string_input4, "ComboBox_string_input4")
        Me.ComboBox_string_input4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_string_input4.Name = "ComboBox_string_input4"
        '
        'ComboBox_activeType_input4
        '
        Me.ComboBox_activeType_input4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeType_input4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeType_input4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_input4, "ComboBox_activeType_input4")
        Me.ComboBox_activeType_input4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeType_input4.Name = "ComboBox_activeType_input4"
        '
        'ComboBox_activeAct_input4
        '
        Me.ComboBox_activeAct_input4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeAct_input4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeAct_input4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeAct_input4, "ComboBox_activeAct_input4")
        Me.ComboBox_activeAct_input4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeAct_input4.Name = "ComboBox_activeAct_input4"
        '
        'ComboBox_activeArea_input4
        '
        Me.ComboBox_activeArea_input4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeArea_input4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeArea_input4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeArea_input4, "ComboBox_activeArea_input4")
        Me.ComboBox_activeArea_input4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeArea_input4.Name = "ComboBox_activeArea_input4"
        '
        'Label_range_input4Delay
        '
        resources.ApplyResources(Me.Label_range_input4Delay, "Label_range_input4Delay")
        Me.Label_range_input4Delay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_input4Delay.Name = "Label_range_input4Delay"
        '
        'Label_value_input4Delay
        '
        resources.ApplyResources(Me.Label_value_input4Delay, "Label_value_input4Delay")
        Me.Label_value_input4Delay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_value_input4Delay.Name = "Label_value_input4Delay"
        '
        'TrackBar_input4Delay
        '
        resources.ApplyResources(Me.TrackBar_input4Delay, "TrackBar_input4Delay")
        Me.TrackBar_input4Delay.LargeChange = 1
        Me.TrackBar_input4Delay.Maximum = 200
        Me.TrackBar_input4Delay.Name = "TrackBar_input4Delay"
        Me.TrackBar_input4Delay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox_setType_input3)
        Me.GroupBox3.Controls.Add(Me.ComboBox_activeType_input3)
        Me.GroupBox3.Controls.Add(Me.ComboBox_activeAct_input3)
        Me.GroupBox3.Controls.Add(Me.ComboBox_activeArea_input3)
        Me.GroupBox3.Controls.Add(Me.Label_name_input3Delay)
        Me.GroupBox3.Controls.Add(Me.ComboBox_string_input3)
        Me.GroupBox3.Controls.Add(Me.Label_range_input3Delay)
        Me.GroupBox3.Controls.Add(Me.Label_value_input3Delay)
        Me.GroupBox3.Controls.Add(Me.TrackBar_input3Delay)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'ComboBox_setType_input3
        '
        Me.ComboBox_setType_input3.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_setType_input3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_setType_input3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_input3, "ComboBox_setType_input3")
        Me.ComboBox_setType_input3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_setType_input3.Name = "ComboBox_setType_input3"
        Me.ComboBox_setType_input3.Tag = "0"
        '
        'ComboBox_activeType_input3
        '
        Me.ComboBox_activeType_input3.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeType_input3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeType_input3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_input3, "ComboBox_activeType_input3")
        Me.ComboBox_activeType_input3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeType_input3.Name = "ComboBox_activeType_input3"
        '
        'ComboBox_activeAct_input3
        '
        Me.ComboBox_activeAct_input3.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeAct_input3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeAct_input3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeAct_input3, "ComboBox_activeAct_input3")
        Me.ComboBox_activeAct_input3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeAct_input3.Name = "ComboBox_activeAct_input3"
        '
        'ComboBox_activeArea_input3
        '
        Me.ComboBox_activeArea_input3.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeArea_input3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeArea_input3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeArea_input3, "ComboBox_activeArea_input3")
        Me.ComboBox_activeArea_input3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeArea_input3.Name = "ComboBox_activeArea_input3"
        '
        'Label_name_input3Delay
        '
        resources.ApplyResources(Me.Label_name_input3Delay, "Label_name_input3Delay")
        Me.Label_name_input3Delay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_input3Delay.Name = "Label_name_input3Delay"
        '
        'ComboBox_string_input3
        '
        Me.ComboBox_string_input3.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_string_input3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ComboBox_string_input3, "ComboBox_string_input3")
        Me.ComboBox_string_input3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_string_input3.Name = "ComboBox_string_input3"
        '
        'Label_range_input3Delay
        '
        resources.ApplyResources(Me.Label_range_input3Delay, "Label_range_input3Delay")
        Me.Label_range_input3Delay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_input3Delay.Name = "Label_range_input3Delay"
        '
        'Label_value_input3Delay
        '
        resources.ApplyResources(Me.Label_value_input3Delay, "Label_value_input3Delay")
        Me.Label_value_input3Delay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_value_input3Delay.Name = "Label_value_input3Delay"
        '
        'TrackBar_input3Delay
        '
        resources.ApplyResources(Me.TrackBar_input3Delay, "TrackBar_input3Delay")
        Me.TrackBar_input3Delay.LargeChange = 1
        Me.TrackBar_input3Delay.Maximum = 200
        Me.TrackBar_input3Delay.Name = "TrackBar_input3Delay"
        Me.TrackBar_input3Delay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox_setType_input1)
        Me.GroupBox1.Controls.Add(Me.ComboBox_activeType_input1)
        Me.GroupBox1.Controls.Add(Me.ComboBox_activeAct_input1)
        Me.GroupBox1.Controls.Add(Me.ComboBox_activeArea_input1)
        Me.GroupBox1.Controls.Add(Me.Label_name_input1Delay)
        Me.GroupBox1.Controls.Add(Me.ComboBox_string_input1)
        Me.GroupBox1.Controls.Add(Me.Label_range_input1Delay)
        Me.GroupBox1.Controls.Add(Me.Label_value_input1Delay)
        Me.GroupBox1.Controls.Add(Me.TrackBar_input1Delay)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ComboBox_setType_input1
        '
        Me.ComboBox_setType_input1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_setType_input1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_setType_input1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_input1, "ComboBox_setType_input1")
        Me.ComboBox_setType_input1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_setType_input1.Name = "ComboBox_setType_input1"
        Me.ComboBox_setType_input1.Tag = "0"
        '
        'ComboBox_activeType_input1
        '
        Me.ComboBox_activeType_input1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeType_input1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeType_input1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_input1, "ComboBox_activeType_input1")
        Me.ComboBox_activeType_input1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeType_input1.Name = "ComboBox_activeType_input1"
        '
        'ComboBox_activeAct_input1
        '
        Me.ComboBox_activeAct_input1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeAct_input1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeAct_input1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeAct_input1, "ComboBox_activeAct_input1")
        Me.ComboBox_activeAct_input1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeAct_input1.Name = "ComboBox_activeAct_input1"
        '
        'ComboBox_activeArea_input1
        '
        Me.ComboBox_activeArea_input1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_activeArea_input1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_activeArea_input1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeArea_input1, "ComboBox_activeArea_input1")
        Me.ComboBox_activeArea_input1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_activeArea_input1.Name = "ComboBox_activeArea_input1"
        '
        'Label_name_input1Delay
        '
        resources.ApplyResources(Me.Label_name_input1Delay, "Label_name_input1Delay")
        Me.Label_name_input1Delay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_name_input1Delay.Name = "Label_name_input1Delay"
        '
        'ComboBox_string_input1
        '
        Me.ComboBox_string_input1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_string_input1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ComboBox_string_input1, "ComboBox_string_input1")
        Me.ComboBox_string_input1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_string_input1.Name = "ComboBox_string_input1"
        '
        'Label_range_input1Delay
        '
        resources.ApplyResources(Me.Label_range_input1Delay, "Label_range_input1Delay")
        Me.Label_range_input1Delay.ForeColor = System.Drawing.Color.Blue
        Me.Label_range_input1Delay.Name = "Label_range_input1Delay"
        '
        'Label_value_input1Delay
        '
        resources.ApplyResources(Me.Label_value_input1Delay, "Label_value_input1Delay")
        Me.Label_value_input1Delay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_value_input1Delay.Name = "Label_value_input1Delay"
        '
        'TrackBar_input1Delay
        '
        resources.ApplyResources(Me.TrackBar_input1Delay, "TrackBar_input1Delay")
        Me.TrackBar_input1Delay.LargeChange = 1
        Me.TrackBar_input1Delay.Maximum = 200
        Me.TrackBar_input1Delay.Name = "TrackBar_input1Delay"
        Me.TrackBar_input1Delay.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Frm_Input
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Input"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox_InputPortSet.ResumeLayout(False)
        Me.GroupBox_InputPortSet.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.TrackBar_input5Delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBar_input2Delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TrackBar_input4Delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrackBar_input3Delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBar_input1Delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents GroupBox_InputPortSet As System.Windows.Forms.GroupBox
    Friend WithEvents Label_index_input4 As System.Windows.Forms.Label
    Friend WithEvents Label_index_input3 As System.Windows.Forms.Label
    Friend WithEvents Label_index_input2 As System.Windows.Forms.Label
    Friend WithEvents Label_index_input1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_name_input4Delay As System.Windows.Forms.Label
    Public WithEvents ComboBox_setType_input4 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeType_input4 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeAct_input4 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeArea_input4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_range_input4Delay As System.Windows.Forms.Label
    Friend WithEvents Label_value_input4Delay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_input4Delay As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_name_input3Delay As System.Windows.Forms.Label
    Public WithEvents ComboBox_setType_input3 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeType_input3 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeAct_input3 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeArea_input3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_range_input3Delay As System.Windows.Forms.Label
    Friend WithEvents Label_value_input3Delay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_input3Delay As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ComboBox_setType_input1 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeType_input1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_name_input1Delay As System.Windows.Forms.Label
    Public WithEvents ComboBox_activeAct_input1 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeArea_input1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_range_input1Delay As System.Windows.Forms.Label
    Friend WithEvents Label_value_input1Delay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_input1Delay As System.Windows.Forms.TrackBar
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_name_input2Delay As System.Windows.Forms.Label
    Public WithEvents ComboBox_setType_input2 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeType_input2 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeAct_input2 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeArea_input2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_range_input2Delay As System.Windows.Forms.Label
    Friend WithEvents Label_value_input2Delay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_input2Delay As System.Windows.Forms.TrackBar

    Friend WithEvents ComboBox_string_input4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_string_input3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_string_input1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_string_input2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_index_input5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents ComboBox_setType_input5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_name_input5Delay As System.Windows.Forms.Label
    Friend WithEvents ComboBox_string_input5 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeType_input5 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeAct_input5 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_activeArea_input5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_range_input5Delay As System.Windows.Forms.Label
    Friend WithEvents Label_value_input5Delay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_input5Delay As System.Windows.Forms.TrackBar
End Class
