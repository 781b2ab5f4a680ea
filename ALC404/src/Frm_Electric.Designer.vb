<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Electric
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
        Me.GroupBox_Electric = New System.Windows.Forms.GroupBox
        Me.SuspendLayout()
        '
        'TmrDisplay
        '
        Me.TmrDisplay.Interval = 500
        '
        'GroupBox_Electric
        '
        Me.GroupBox_Electric.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox_Electric.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_Electric.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox_Electric.Name = "GroupBox_Electric"
        Me.GroupBox_Electric.Size = New System.Drawing.Size(630, 528)
        Me.GroupBox_Electric.TabIndex = 0
        Me.GroupBox_Electric.TabStop = False
        Me.GroupBox_Electric.Text = "电参数"
        '
        'Frm_Electric
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(660, 556)
        Me.Controls.Add(Me.GroupBox_Electric)
        Me.Name = "Frm_Electric"
        Me.Text = "Frm_Electric"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TmrDisplay As System.Windows.Forms.Timer
    Friend WithEvents GroupBox_Electric As System.Windows.Forms.GroupBox
End Class
