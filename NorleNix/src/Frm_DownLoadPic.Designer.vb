<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_DownLoadPic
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
        Me.PictureBox_pic = New System.Windows.Forms.PictureBox
        Me.Button_open = New System.Windows.Forms.Button
        Me.Label_note = New System.Windows.Forms.Label
        Me.Button_OK = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        CType(Me.PictureBox_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox_pic
        '
        Me.PictureBox_pic.BackColor = System.Drawing.Color.White
        Me.PictureBox_pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_pic.Location = New System.Drawing.Point(20, 20)
        Me.PictureBox_pic.Name = "PictureBox_pic"
        Me.PictureBox_pic.Size = New System.Drawing.Size(134, 66)
        Me.PictureBox_pic.TabIndex = 0
        Me.PictureBox_pic.TabStop = False
        '
        'Button_open
        '
        Me.Button_open.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button_open.Location = New System.Drawing.Point(180, 20)
        Me.Button_open.Name = "Button_open"
        Me.Button_open.Size = New System.Drawing.Size(140, 28)
        Me.Button_open.TabIndex = 1
        Me.Button_open.Text = "打开图片..."
        Me.Button_open.UseVisualStyleBackColor = True
        '
        'Label_note
        '
        Me.Label_note.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label_note.Location = New System.Drawing.Point(20, 96)
        Me.Label_note.Name = "Label_note"
        Me.Label_note.Size = New System.Drawing.Size(320, 48)
        Me.Label_note.TabIndex = 2
        '
        'Button_OK
        '
        Me.Button_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button_OK.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button_OK.Location = New System.Drawing.Point(80, 156)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(80, 28)
        Me.Button_OK.TabIndex = 3
        Me.Button_OK.Text = "确定"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Button_Cancel
        '
        Me.Button_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Cancel.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button_Cancel.Location = New System.Drawing.Point(200, 156)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(80, 28)
        Me.Button_Cancel.TabIndex = 4
        Me.Button_Cancel.Text = "取消"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Frm_DownLoadPic
        '
        Me.AcceptButton = Me.Button_OK
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.Button_Cancel
        Me.ClientSize = New System.Drawing.Size(360, 200)
        Me.Controls.Add(Me.PictureBox_pic)
        Me.Controls.Add(Me.Button_open)
        Me.Controls.Add(Me.Label_note)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.Button_Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_DownLoadPic"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "开机画面"
        CType(Me.PictureBox_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Button_open As System.Windows.Forms.Button
    Friend WithEvents Label_note As System.Windows.Forms.Label
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
End Class
