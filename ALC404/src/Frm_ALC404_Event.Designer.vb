<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ALC404_Event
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
        Me.Button_Read = New System.Windows.Forms.Button
        Me.Button_Clear = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column_Kind = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_Event = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_Time = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_SPN = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TmrDisplay
        '
        Me.TmrDisplay.Interval = 500
        '
        'Button_Read
        '
        Me.Button_Read.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button_Read.Location = New System.Drawing.Point(12, 12)
        Me.Button_Read.Name = "Button_Read"
        Me.Button_Read.Size = New System.Drawing.Size(120, 30)
        Me.Button_Read.TabIndex = 0
        Me.Button_Read.Text = "读取记录"
        Me.Button_Read.UseVisualStyleBackColor = True
        '
        'Button_Clear
        '
        Me.Button_Clear.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button_Clear.Location = New System.Drawing.Point(144, 12)
        Me.Button_Clear.Name = "Button_Clear"
        Me.Button_Clear.Size = New System.Drawing.Size(120, 30)
        Me.Button_Clear.TabIndex = 1
        Me.Button_Clear.Text = "清除记录"
        Me.Button_Clear.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_Kind, Me.Column_Event, Me.Column_Date, Me.Column_Time, Me.Column_SPN})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 52)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(760, 480)
        Me.DataGridView1.TabIndex = 2
        '
        'Column_Kind
        '
        Me.Column_Kind.HeaderText = "事件类型"
        Me.Column_Kind.Name = "Column_Kind"
        Me.Column_Kind.Width = 130
        '
        'Column_Event
        '
        Me.Column_Event.HeaderText = "事件"
        Me.Column_Event.Name = "Column_Event"
        Me.Column_Event.Width = 240
        '
        'Column_Date
        '
        Me.Column_Date.HeaderText = "日期"
        Me.Column_Date.Name = "Column_Date"
        Me.Column_Date.Width = 100
        '
        'Column_Time
        '
        Me.Column_Time.HeaderText = "时间"
        Me.Column_Time.Name = "Column_Time"
        Me.Column_Time.Width = 80
        '
        'Column_SPN
        '
        Me.Column_SPN.HeaderText = "SPN"
        Me.Column_SPN.Name = "Column_SPN"
        Me.Column_SPN.Width = 190
        '
        'Frm_ALC404_Event
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(784, 544)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button_Clear)
        Me.Controls.Add(Me.Button_Read)
        Me.Name = "Frm_ALC404_Event"
        Me.Text = "Frm_ALC404_Event"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TmrDisplay As System.Windows.Forms.Timer
    Friend WithEvents Button_Read As System.Windows.Forms.Button
    Friend WithEvents Button_Clear As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column_Kind As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Event As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_SPN As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
