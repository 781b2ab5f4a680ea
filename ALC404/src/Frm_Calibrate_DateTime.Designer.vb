<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Calibrate_DateTime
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
        Me.GroupBox_Controller = New System.Windows.Forms.GroupBox
        Me.GroupBox_PC = New System.Windows.Forms.GroupBox
        Me.Label_name_ContrDate = New System.Windows.Forms.Label
        Me.Label_value_ContrDate = New System.Windows.Forms.Label
        Me.Label_name_ContrWeek = New System.Windows.Forms.Label
        Me.Label_value_ContrWeek = New System.Windows.Forms.Label
        Me.Label_name_ContrTime = New System.Windows.Forms.Label
        Me.Label_value_ContrTime = New System.Windows.Forms.Label
        Me.Label_name_PCDate = New System.Windows.Forms.Label
        Me.Label_value_PCDate = New System.Windows.Forms.Label
        Me.Label_name_PCWeek = New System.Windows.Forms.Label
        Me.Label_value_PCWeek = New System.Windows.Forms.Label
        Me.Label_name_PCTime = New System.Windows.Forms.Label
        Me.Label_value_PCTime = New System.Windows.Forms.Label
        Me.Button_SetTime = New System.Windows.Forms.Button
        Me.GroupBox_Controller.SuspendLayout()
        Me.GroupBox_PC.SuspendLayout()
        Me.SuspendLayout()
        '
        'TmrDisplay
        '
        Me.TmrDisplay.Interval = 500
        '
        'GroupBox_Controller
        '
        Me.GroupBox_Controller.Controls.Add(Me.Label_name_ContrDate)
        Me.GroupBox_Controller.Controls.Add(Me.Label_value_ContrDate)
        Me.GroupBox_Controller.Controls.Add(Me.Label_name_ContrWeek)
        Me.GroupBox_Controller.Controls.Add(Me.Label_value_ContrWeek)
        Me.GroupBox_Controller.Controls.Add(Me.Label_name_ContrTime)
        Me.GroupBox_Controller.Controls.Add(Me.Label_value_ContrTime)
        Me.GroupBox_Controller.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox_Controller.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_Controller.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox_Controller.Name = "GroupBox_Controller"
        Me.GroupBox_Controller.Size = New System.Drawing.Size(260, 125)
        Me.GroupBox_Controller.TabIndex = 0
        Me.GroupBox_Controller.TabStop = False
        '
        'GroupBox_PC
        '
        Me.GroupBox_PC.Controls.Add(Me.Label_name_PCDate)
        Me.GroupBox_PC.Controls.Add(Me.Label_value_PCDate)
        Me.GroupBox_PC.Controls.Add(Me.Label_name_PCWeek)
        Me.GroupBox_PC.Controls.Add(Me.Label_value_PCWeek)
        Me.GroupBox_PC.Controls.Add(Me.Label_name_PCTime)
        Me.GroupBox_PC.Controls.Add(Me.Label_value_PCTime)
        Me.GroupBox_PC.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox_PC.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_PC.Location = New System.Drawing.Point(282, 12)
        Me.GroupBox_PC.Name = "GroupBox_PC"
        Me.GroupBox_PC.Size = New System.Drawing.Size(260, 125)
        Me.GroupBox_PC.TabIndex = 1
        Me.GroupBox_PC.TabStop = False
        '
        'Label_name_ContrDate
        '
        Me.Label_name_ContrDate.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_ContrDate.ForeColor = System.Drawing.Color.Black
        Me.Label_name_ContrDate.Location = New System.Drawing.Point(15, 30)
        Me.Label_name_ContrDate.Name = "Label_name_ContrDate"
        Me.Label_name_ContrDate.Size = New System.Drawing.Size(70, 20)
        Me.Label_name_ContrDate.TabIndex = 0
        Me.Label_name_ContrDate.Text = ""
        '
        'Label_value_ContrDate
        '
        Me.Label_value_ContrDate.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_ContrDate.ForeColor = System.Drawing.Color.Green
        Me.Label_value_ContrDate.Location = New System.Drawing.Point(90, 30)
        Me.Label_value_ContrDate.Name = "Label_value_ContrDate"
        Me.Label_value_ContrDate.Size = New System.Drawing.Size(150, 20)
        Me.Label_value_ContrDate.TabIndex = 1
        Me.Label_value_ContrDate.Text = "- - -"
        '
        'Label_name_ContrWeek
        '
        Me.Label_name_ContrWeek.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_ContrWeek.ForeColor = System.Drawing.Color.Black
        Me.Label_name_ContrWeek.Location = New System.Drawing.Point(15, 60)
        Me.Label_name_ContrWeek.Name = "Label_name_ContrWeek"
        Me.Label_name_ContrWeek.Size = New System.Drawing.Size(70, 20)
        Me.Label_name_ContrWeek.TabIndex = 2
        Me.Label_name_ContrWeek.Text = ""
        '
        'Label_value_ContrWeek
        '
        Me.Label_value_ContrWeek.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_ContrWeek.ForeColor = System.Drawing.Color.Green
        Me.Label_value_ContrWeek.Location = New System.Drawing.Point(90, 60)
        Me.Label_value_ContrWeek.Name = "Label_value_ContrWeek"
        Me.Label_value_ContrWeek.Size = New System.Drawing.Size(150, 20)
        Me.Label_value_ContrWeek.TabIndex = 3
        Me.Label_value_ContrWeek.Text = "- - -"
        '
        'Label_name_ContrTime
        '
        Me.Label_name_ContrTime.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_ContrTime.ForeColor = System.Drawing.Color.Black
        Me.Label_name_ContrTime.Location = New System.Drawing.Point(15, 90)
        Me.Label_name_ContrTime.Name = "Label_name_ContrTime"
        Me.Label_name_ContrTime.Size = New System.Drawing.Size(70, 20)
        Me.Label_name_ContrTime.TabIndex = 4
        Me.Label_name_ContrTime.Text = ""
        '
        'Label_value_ContrTime
        '
        Me.Label_value_ContrTime.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_ContrTime.ForeColor = System.Drawing.Color.Green
        Me.Label_value_ContrTime.Location = New System.Drawing.Point(90, 90)
        Me.Label_value_ContrTime.Name = "Label_value_ContrTime"
        Me.Label_value_ContrTime.Size = New System.Drawing.Size(150, 20)
        Me.Label_value_ContrTime.TabIndex = 5
        Me.Label_value_ContrTime.Text = "- - -"
        '
        'Label_name_PCDate
        '
        Me.Label_name_PCDate.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_PCDate.ForeColor = System.Drawing.Color.Black
        Me.Label_name_PCDate.Location = New System.Drawing.Point(15, 30)
        Me.Label_name_PCDate.Name = "Label_name_PCDate"
        Me.Label_name_PCDate.Size = New System.Drawing.Size(70, 20)
        Me.Label_name_PCDate.TabIndex = 6
        Me.Label_name_PCDate.Text = ""
        '
        'Label_value_PCDate
        '
        Me.Label_value_PCDate.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_PCDate.ForeColor = System.Drawing.Color.Green
        Me.Label_value_PCDate.Location = New System.Drawing.Point(90, 30)
        Me.Label_value_PCDate.Name = "Label_value_PCDate"
        Me.Label_value_PCDate.Size = New System.Drawing.Size(150, 20)
        Me.Label_value_PCDate.TabIndex = 7
        Me.Label_value_PCDate.Text = "- - -"
        '
        'Label_name_PCWeek
        '
        Me.Label_name_PCWeek.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_PCWeek.ForeColor = System.Drawing.Color.Black
        Me.Label_name_PCWeek.Location = New System.Drawing.Point(15, 60)
        Me.Label_name_PCWeek.Name = "Label_name_PCWeek"
        Me.Label_name_PCWeek.Size = New System.Drawing.Size(70, 20)
        Me.Label_name_PCWeek.TabIndex = 8
        Me.Label_name_PCWeek.Text = ""
        '
        'Label_value_PCWeek
        '
        Me.Label_value_PCWeek.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_PCWeek.ForeColor = System.Drawing.Color.Green
        Me.Label_value_PCWeek.Location = New System.Drawing.Point(90, 60)
        Me.Label_value_PCWeek.Name = "Label_value_PCWeek"
        Me.Label_value_PCWeek.Size = New System.Drawing.Size(150, 20)
        Me.Label_value_PCWeek.TabIndex = 9
        Me.Label_value_PCWeek.Text = "- - -"
        '
        'Label_name_PCTime
        '
        Me.Label_name_PCTime.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_name_PCTime.ForeColor = System.Drawing.Color.Black
        Me.Label_name_PCTime.Location = New System.Drawing.Point(15, 90)
        Me.Label_name_PCTime.Name = "Label_name_PCTime"
        Me.Label_name_PCTime.Size = New System.Drawing.Size(70, 20)
        Me.Label_name_PCTime.TabIndex = 10
        Me.Label_name_PCTime.Text = ""
        '
        'Label_value_PCTime
        '
        Me.Label_value_PCTime.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_value_PCTime.ForeColor = System.Drawing.Color.Green
        Me.Label_value_PCTime.Location = New System.Drawing.Point(90, 90)
        Me.Label_value_PCTime.Name = "Label_value_PCTime"
        Me.Label_value_PCTime.Size = New System.Drawing.Size(150, 20)
        Me.Label_value_PCTime.TabIndex = 11
        Me.Label_value_PCTime.Text = "- - -"
        '
        'Button_SetTime
        '
        Me.Button_SetTime.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button_SetTime.Location = New System.Drawing.Point(12, 150)
        Me.Button_SetTime.Name = "Button_SetTime"
        Me.Button_SetTime.Size = New System.Drawing.Size(180, 30)
        Me.Button_SetTime.TabIndex = 2
        Me.Button_SetTime.UseVisualStyleBackColor = True
        '
        'Frm_Calibrate_DateTime
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(560, 195)
        Me.Controls.Add(Me.Button_SetTime)
        Me.Controls.Add(Me.GroupBox_PC)
        Me.Controls.Add(Me.GroupBox_Controller)
        Me.Name = "Frm_Calibrate_DateTime"
        Me.Text = "Frm_Calibrate_DateTime"
        Me.GroupBox_Controller.ResumeLayout(False)
        Me.GroupBox_PC.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TmrDisplay As System.Windows.Forms.Timer
    Friend WithEvents GroupBox_Controller As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_PC As System.Windows.Forms.GroupBox
    Friend WithEvents Label_name_ContrDate As System.Windows.Forms.Label
    Friend WithEvents Label_value_ContrDate As System.Windows.Forms.Label
    Friend WithEvents Label_name_ContrWeek As System.Windows.Forms.Label
    Friend WithEvents Label_value_ContrWeek As System.Windows.Forms.Label
    Friend WithEvents Label_name_ContrTime As System.Windows.Forms.Label
    Friend WithEvents Label_value_ContrTime As System.Windows.Forms.Label
    Friend WithEvents Label_name_PCDate As System.Windows.Forms.Label
    Friend WithEvents Label_value_PCDate As System.Windows.Forms.Label
    Friend WithEvents Label_name_PCWeek As System.Windows.Forms.Label
    Friend WithEvents Label_value_PCWeek As System.Windows.Forms.Label
    Friend WithEvents Label_name_PCTime As System.Windows.Forms.Label
    Friend WithEvents Label_value_PCTime As System.Windows.Forms.Label
    Friend WithEvents Button_SetTime As System.Windows.Forms.Button
End Class
