<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InPW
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
        Me.Label_PW = New System.Windows.Forms.Label
        Me.TextBox_PW = New System.Windows.Forms.TextBox
        Me.Button_OK = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label_PW
        '
        Me.Label_PW.AutoSize = True
        Me.Label_PW.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_PW.Location = New System.Drawing.Point(20, 20)
        Me.Label_PW.Name = "Label_PW"
        Me.Label_PW.Size = New System.Drawing.Size(180, 16)
        Me.Label_PW.TabIndex = 0
        Me.Label_PW.Text = "请输入模块密码"
        '
        'TextBox_PW
        '
        Me.TextBox_PW.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.TextBox_PW.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_PW.Location = New System.Drawing.Point(20, 48)
        Me.TextBox_PW.MaxLength = 5
        Me.TextBox_PW.Name = "TextBox_PW"
        Me.TextBox_PW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_PW.Size = New System.Drawing.Size(230, 24)
        Me.TextBox_PW.TabIndex = 1
        '
        'Button_OK
        '
        Me.Button_OK.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button_OK.Location = New System.Drawing.Point(50, 90)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(80, 28)
        Me.Button_OK.TabIndex = 2
        Me.Button_OK.Text = "确定"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Button_Cancel
        '
        Me.Button_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Cancel.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button_Cancel.Location = New System.Drawing.Point(150, 90)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(80, 28)
        Me.Button_Cancel.TabIndex = 3
        Me.Button_Cancel.Text = "取消"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'InPW
        '
        Me.AcceptButton = Me.Button_OK
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.Button_Cancel
        Me.ClientSize = New System.Drawing.Size(270, 136)
        Me.Controls.Add(Me.Label_PW)
        Me.Controls.Add(Me.TextBox_PW)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.Button_Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InPW"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "模块密码"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_PW As System.Windows.Forms.Label
    Friend WithEvents TextBox_PW As System.Windows.Forms.TextBox
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
End Class
