<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Out_Relay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Out_Relay))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label_index_output7 = New System.Windows.Forms.Label
        Me.ComboBox_activeType_output7 = New System.Windows.Forms.ComboBox
        Me.ComboBox_setType_output7 = New System.Windows.Forms.ComboBox
        Me.Label_index_output6 = New System.Windows.Forms.Label
        Me.ComboBox_activeType_output6 = New System.Windows.Forms.ComboBox
        Me.ComboBox_setType_output6 = New System.Windows.Forms.ComboBox
        Me.Label_index_output5 = New System.Windows.Forms.Label
        Me.ComboBox_activeType_output5 = New System.Windows.Forms.ComboBox
        Me.ComboBox_setType_output5 = New System.Windows.Forms.ComboBox
        Me.Label_index_output4 = New System.Windows.Forms.Label
        Me.ComboBox_activeType_output4 = New System.Windows.Forms.ComboBox
        Me.ComboBox_setType_output4 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label_index_output3 = New System.Windows.Forms.Label
        Me.Label_index_output1 = New System.Windows.Forms.Label
        Me.ComboBox_setType_output3 = New System.Windows.Forms.ComboBox
        Me.ComboBox_activeType_output1 = New System.Windows.Forms.ComboBox
        Me.ComboBox_activeType_output3 = New System.Windows.Forms.ComboBox
        Me.ComboBox_setType_output1 = New System.Windows.Forms.ComboBox
        Me.ComboBox_activeType_output2 = New System.Windows.Forms.ComboBox
        Me.Label_index_output2 = New System.Windows.Forms.Label
        Me.ComboBox_setType_output2 = New System.Windows.Forms.ComboBox
        Me.Button_outDelay = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Button_outDelay)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label_index_output7)
        Me.GroupBox4.Controls.Add(Me.ComboBox_activeType_output7)
        Me.GroupBox4.Controls.Add(Me.ComboBox_setType_output7)
        Me.GroupBox4.Controls.Add(Me.Label_index_output6)
        Me.GroupBox4.Controls.Add(Me.ComboBox_activeType_output6)
        Me.GroupBox4.Controls.Add(Me.ComboBox_setType_output6)
        Me.GroupBox4.Controls.Add(Me.Label_index_output5)
        Me.GroupBox4.Controls.Add(Me.ComboBox_activeType_output5)
        Me.GroupBox4.Controls.Add(Me.ComboBox_setType_output5)
        Me.GroupBox4.Controls.Add(Me.Label_index_output4)
        Me.GroupBox4.Controls.Add(Me.ComboBox_activeType_output4)
        Me.GroupBox4.Controls.Add(Me.ComboBox_setType_output4)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label_index_output7
        '
        resources.ApplyResources(Me.Label_index_output7, "Label_index_output7")
        Me.Label_index_output7.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output7.Name = "Label_index_output7"
        '
        'ComboBox_activeType_output7
        '
        Me.ComboBox_activeType_output7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_output7, "ComboBox_activeType_output7")
        Me.ComboBox_activeType_output7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_activeType_output7.Name = "ComboBox_activeType_output7"
        '
        'ComboBox_setType_output7
        '
        Me.ComboBox_setType_output7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_output7, "ComboBox_setType_output7")
        Me.ComboBox_setType_output7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_setType_output7.Name = "ComboBox_setType_output7"
        '
        'Label_index_output6
        '
        resources.ApplyResources(Me.Label_index_output6, "Label_index_output6")
        Me.Label_index_output6.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output6.Name = "Label_index_output6"
        '
        'ComboBox_activeType_output6
        '
        Me.ComboBox_activeType_output6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_output6, "ComboBox_activeType_output6")
        Me.ComboBox_activeType_output6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_activeType_output6.Name = "ComboBox_activeType_output6"
        '
        'ComboBox_setType_output6
        '
        Me.ComboBox_setType_output6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_output6, "ComboBox_setType_output6")
        Me.ComboBox_setType_output6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_setType_output6.Name = "ComboBox_setType_output6"
        '
        'Label_index_output5
        '
        resources.ApplyResources(Me.Label_index_output5, "Label_index_output5")
        Me.Label_index_output5.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output5.Name = "Label_index_output5"
        '
        'ComboBox_activeType_output5
        '
        Me.ComboBox_activeType_output5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_output5, "ComboBox_activeType_output5")
        Me.ComboBox_activeType_output5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_activeType_output5.Name = "ComboBox_activeType_output5"
        '
        'ComboBox_setType_output5
        '
        Me.ComboBox_setType_output5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_output5, "ComboBox_setType_output5")
        Me.ComboBox_setType_output5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_setType_output5.Name = "ComboBox_setType_output5"
        '
        'Label_index_output4
        '
        resources.ApplyResources(Me.Label_index_output4, "Label_index_output4")
        Me.Label_index_output4.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output4.Name = "Label_index_output4"
        '
        'ComboBox_activeType_output4
        '
        Me.ComboBox_activeType_output4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_output4, "ComboBox_activeType_output4")
        Me.ComboBox_activeType_output4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_activeType_output4.Name = "ComboBox_activeType_output4"
        '
        'ComboBox_setType_output4
        '
        Me.ComboBox_setType_output4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_output4, "ComboBox_setType_output4")
        Me.ComboBox_setType_output4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_setType_output4.Name = "ComboBox_setType_output4"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label_index_output3)
        Me.GroupBox2.Controls.Add(Me.Label_index_output1)
        Me.GroupBox2.Controls.Add(Me.ComboBox_setType_output3)
        Me.GroupBox2.Controls.Add(Me.ComboBox_activeType_output1)
        Me.GroupBox2.Controls.Add(Me.ComboBox_activeType_output3)
        Me.GroupBox2.Controls.Add(Me.ComboBox_setType_output1)
        Me.GroupBox2.Controls.Add(Me.ComboBox_activeType_output2)
        Me.GroupBox2.Controls.Add(Me.Label_index_output2)
        Me.GroupBox2.Controls.Add(Me.ComboBox_setType_output2)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Label_index_output3
        '
        resources.ApplyResources(Me.Label_index_output3, "Label_index_output3")
        Me.Label_index_output3.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output3.Name = "Label_index_output3"
        '
        'Label_index_output1
        '
        resources.ApplyResources(Me.Label_index_output1, "Label_index_output1")
        Me.Label_index_output1.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output1.Name = "Label_index_output1"
        '
        'ComboBox_setType_output3
        '
        Me.ComboBox_setType_output3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_output3, "ComboBox_setType_output3")
        Me.ComboBox_setType_output3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_setType_output3.Name = "ComboBox_setType_output3"
        '
        'ComboBox_activeType_output1
        '
        Me.ComboBox_activeType_output1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_output1, "ComboBox_activeType_output1")
        Me.ComboBox_activeType_output1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_activeType_output1.Name = "ComboBox_activeType_output1"
        '
        'ComboBox_activeType_output3
        '
        Me.ComboBox_activeType_output3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_output3, "ComboBox_activeType_output3")
        Me.ComboBox_activeType_output3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_activeType_output3.Name = "ComboBox_activeType_output3"
        '
        'ComboBox_setType_output1
        '
        Me.ComboBox_setType_output1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_output1, "ComboBox_setType_output1")
        Me.ComboBox_setType_output1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_setType_output1.Name = "ComboBox_setType_output1"
        '
        'ComboBox_activeType_output2
        '
        Me.ComboBox_activeType_output2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_activeType_output2, "ComboBox_activeType_output2")
        Me.ComboBox_activeType_output2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_activeType_output2.Name = "ComboBox_activeType_output2"
        '
        'Label_index_output2
        '
        resources.ApplyResources(Me.Label_index_output2, "Label_index_output2")
        Me.Label_index_output2.ForeColor = System.Drawing.Color.Black
        Me.Label_index_output2.Name = "Label_index_output2"
        '
        'ComboBox_setType_output2
        '
        Me.ComboBox_setType_output2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox_setType_output2, "ComboBox_setType_output2")
        Me.ComboBox_setType_output2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_setType_output2.Name = "ComboBox_setType_output2"
        '
        'Button_outDelay
        '
        Me.Button_outDelay.Location = New System.Drawing.Point(12, 12)
        Me.Button_outDelay.Name = "Button_outDelay"
        Me.Button_outDelay.Size = New System.Drawing.Size(160, 30)
        Me.Button_outDelay.TabIndex = 1
        Me.Button_outDelay.Text = "输出延时设置"
        Me.Button_outDelay.UseVisualStyleBackColor = True
        '
        'Frm_Out_Relay
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Out_Relay"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_activeType_output4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_setType_output4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_index_output4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_activeType_output3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_setType_output3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_index_output3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_activeType_output2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_setType_output2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_index_output2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_setType_output1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_activeType_output1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_index_output1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_index_output7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_activeType_output7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_setType_output7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_index_output6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_activeType_output6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_setType_output6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_index_output5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_activeType_output5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_setType_output5 As System.Windows.Forms.ComboBox
    Friend WithEvents Button_outDelay As System.Windows.Forms.Button
End Class
