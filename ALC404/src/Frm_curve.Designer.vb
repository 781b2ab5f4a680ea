<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_curve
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_curve))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_UNIT = New System.Windows.Forms.Button()
        Me.AxTChart1 = New AxTeeChart.AxTChart()
        Me.Label_Y = New System.Windows.Forms.Label()
        Me.Label_X = New System.Windows.Forms.Label()
        Me.Y_NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.X_NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Y_NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.X_NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.Y_NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.X_NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Y_NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.X_NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.X_NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Y_NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Y_NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.X_NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.X_NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Y_NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Y_NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.X_NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Button_CANCEL = New System.Windows.Forms.Button()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.AxTChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y_NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X_NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y_NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X_NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y_NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X_NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y_NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X_NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X_NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y_NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y_NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X_NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X_NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y_NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y_NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X_NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label_Y)
        Me.Panel1.Controls.Add(Me.Label_X)
        Me.Panel1.Controls.Add(Me.Y_NumericUpDown8)
        Me.Panel1.Controls.Add(Me.X_NumericUpDown8)
        Me.Panel1.Controls.Add(Me.Y_NumericUpDown7)
        Me.Panel1.Controls.Add(Me.X_NumericUpDown7)
        Me.Panel1.Controls.Add(Me.Y_NumericUpDown6)
        Me.Panel1.Controls.Add(Me.X_NumericUpDown6)
        Me.Panel1.Controls.Add(Me.Y_NumericUpDown5)
        Me.Panel1.Controls.Add(Me.X_NumericUpDown5)
        Me.Panel1.Controls.Add(Me.X_NumericUpDown1)
        Me.Panel1.Controls.Add(Me.Y_NumericUpDown4)
        Me.Panel1.Controls.Add(Me.Y_NumericUpDown1)
        Me.Panel1.Controls.Add(Me.X_NumericUpDown4)
        Me.Panel1.Controls.Add(Me.X_NumericUpDown2)
        Me.Panel1.Controls.Add(Me.Y_NumericUpDown3)
        Me.Panel1.Controls.Add(Me.Y_NumericUpDown2)
        Me.Panel1.Controls.Add(Me.X_NumericUpDown3)
        Me.Panel1.Controls.Add(Me.Button_CANCEL)
        Me.Panel1.Controls.Add(Me.Button_OK)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(731, 519)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Button_UNIT)
        Me.Panel2.Controls.Add(Me.AxTChart1)
        Me.Panel2.Location = New System.Drawing.Point(5, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(720, 358)
        Me.Panel2.TabIndex = 35
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Turquoise
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(687, 326)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 18)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "mA"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_UNIT
        '
        Me.Button_UNIT.Location = New System.Drawing.Point(33, 7)
        Me.Button_UNIT.Name = "Button_UNIT"
        Me.Button_UNIT.Size = New System.Drawing.Size(40, 23)
        Me.Button_UNIT.TabIndex = 3
        Me.Button_UNIT.Text = "Unit"
        Me.Button_UNIT.UseVisualStyleBackColor = True
        '
        'AxTChart1
        '
        Me.AxTChart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxTChart1.Enabled = True
        Me.AxTChart1.Location = New System.Drawing.Point(0, 0)
        Me.AxTChart1.Name = "AxTChart1"
        Me.AxTChart1.OcxState = CType(resources.GetObject("AxTChart1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxTChart1.Size = New System.Drawing.Size(720, 358)
        Me.AxTChart1.TabIndex = 2
        '
        'Label_Y
        '
        Me.Label_Y.AutoSize = True
        Me.Label_Y.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Y.Location = New System.Drawing.Point(46, 417)
        Me.Label_Y.Name = "Label_Y"
        Me.Label_Y.Size = New System.Drawing.Size(58, 19)
        Me.Label_Y.TabIndex = 24
        Me.Label_Y.Text = "Y(1-8):"
        '
        'Label_X
        '
        Me.Label_X.AutoSize = True
        Me.Label_X.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_X.Location = New System.Drawing.Point(46, 371)
        Me.Label_X.Name = "Label_X"
        Me.Label_X.Size = New System.Drawing.Size(59, 19)
        Me.Label_X.TabIndex = 24
        Me.Label_X.Text = "X(1-8):"
        '
        'Y_NumericUpDown8
        '
        Me.Y_NumericUpDown8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y_NumericUpDown8.Location = New System.Drawing.Point(610, 418)
        Me.Y_NumericUpDown8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.Y_NumericUpDown8.Name = "Y_NumericUpDown8"
        Me.Y_NumericUpDown8.Size = New System.Drawing.Size(60, 24)
        Me.Y_NumericUpDown8.TabIndex = 34
        Me.Y_NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'X_NumericUpDown8
        '
        Me.X_NumericUpDown8.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X_NumericUpDown8.Location = New System.Drawing.Point(610, 372)
        Me.X_NumericUpDown8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.X_NumericUpDown8.Name = "X_NumericUpDown8"
        Me.X_NumericUpDown8.Size = New System.Drawing.Size(60, 24)
        Me.X_NumericUpDown8.TabIndex = 33
        Me.X_NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Y_NumericUpDown7
        '
        Me.Y_NumericUpDown7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y_NumericUpDown7.Location = New System.Drawing.Point(540, 418)
        Me.Y_NumericUpDown7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.Y_NumericUpDown7.Name = "Y_NumericUpDown7"
        Me.Y_NumericUpDown7.Size = New System.Drawing.Size(60, 24)
        Me.Y_NumericUpDown7.TabIndex = 32
        Me.Y_NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'X_NumericUpDown7
        '
        Me.X_NumericUpDown7.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X_NumericUpDown7.Location = New System.Drawing.Point(540, 372)
        Me.X_NumericUpDown7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.X_NumericUpDown7.Name = "X_NumericUpDown7"
        Me.X_NumericUpDown7.Size = New System.Drawing.Size(60, 24)
        Me.X_NumericUpDown7.TabIndex = 31
        Me.X_NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Y_NumericUpDown6
        '
        Me.Y_NumericUpDown6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y_NumericUpDown6.Location = New System.Drawing.Point(470, 418)
        Me.Y_NumericUpDown6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.Y_NumericUpDown6.Name = "Y_NumericUpDown6"
        Me.Y_NumericUpDown6.Size = New System.Drawing.Size(60, 24)
        Me.Y_NumericUpDown6.TabIndex = 30
        Me.Y_NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'X_NumericUpDown6
        '
        Me.X_NumericUpDown6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X_NumericUpDown6.Location = New System.Drawing.Point(470, 372)
        Me.X_NumericUpDown6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.X_NumericUpDown6.Name = "X_NumericUpDown6"
        Me.X_NumericUpDown6.Size = New System.Drawing.Size(60, 24)
        Me.X_NumericUpDown6.TabIndex = 29
        Me.X_NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Y_NumericUpDown5
        '
        Me.Y_NumericUpDown5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y_NumericUpDown5.Location = New System.Drawing.Point(400, 418)
        Me.Y_NumericUpDown5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.Y_NumericUpDown5.Name = "Y_NumericUpDown5"
        Me.Y_NumericUpDown5.Size = New System.Drawing.Size(60, 24)
        Me.Y_NumericUpDown5.TabIndex = 28
        Me.Y_NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'X_NumericUpDown5
        '
        Me.X_NumericUpDown5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X_NumericUpDown5.Location = New System.Drawing.Point(400, 372)
        Me.X_NumericUpDown5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.X_NumericUpDown5.Name = "X_NumericUpDown5"
        Me.X_NumericUpDown5.Size = New System.Drawing.Size(60, 24)
        Me.X_NumericUpDown5.TabIndex = 27
        Me.X_NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'X_NumericUpDown1
        '
        Me.X_NumericUpDown1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X_NumericUpDown1.Location = New System.Drawing.Point(120, 372)
        Me.X_NumericUpDown1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.X_NumericUpDown1.Name = "X_NumericUpDown1"
        Me.X_NumericUpDown1.Size = New System.Drawing.Size(60, 24)
        Me.X_NumericUpDown1.TabIndex = 17
        Me.X_NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Y_NumericUpDown4
        '
        Me.Y_NumericUpDown4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y_NumericUpDown4.Location = New System.Drawing.Point(330, 418)
        Me.Y_NumericUpDown4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.Y_NumericUpDown4.Name = "Y_NumericUpDown4"
        Me.Y_NumericUpDown4.Size = New System.Drawing.Size(60, 24)
        Me.Y_NumericUpDown4.TabIndex = 26
        Me.Y_NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Y_NumericUpDown1
        '
        Me.Y_NumericUpDown1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y_NumericUpDown1.Location = New System.Drawing.Point(120, 418)
        Me.Y_NumericUpDown1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.Y_NumericUpDown1.Name = "Y_NumericUpDown1"
        Me.Y_NumericUpDown1.Size = New System.Drawing.Size(60, 24)
        Me.Y_NumericUpDown1.TabIndex = 18
        Me.Y_NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'X_NumericUpDown4
        '
        Me.X_NumericUpDown4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X_NumericUpDown4.Location = New System.Drawing.Point(330, 372)
        Me.X_NumericUpDown4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.X_NumericUpDown4.Name = "X_NumericUpDown4"
        Me.X_NumericUpDown4.Size = New System.Drawing.Size(60, 24)
        Me.X_NumericUpDown4.TabIndex = 25
        Me.X_NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'X_NumericUpDown2
        '
        Me.X_NumericUpDown2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X_NumericUpDown2.Location = New System.Drawing.Point(190, 372)
        Me.X_NumericUpDown2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.X_NumericUpDown2.Name = "X_NumericUpDown2"
        Me.X_NumericUpDown2.Size = New System.Drawing.Size(60, 24)
        Me.X_NumericUpDown2.TabIndex = 19
        Me.X_NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Y_NumericUpDown3
        '
        Me.Y_NumericUpDown3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y_NumericUpDown3.Location = New System.Drawing.Point(260, 418)
        Me.Y_NumericUpDown3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.Y_NumericUpDown3.Name = "Y_NumericUpDown3"
        Me.Y_NumericUpDown3.Size = New System.Drawing.Size(60, 24)
        Me.Y_NumericUpDown3.TabIndex = 23
        Me.Y_NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Y_NumericUpDown2
        '
        Me.Y_NumericUpDown2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y_NumericUpDown2.Location = New System.Drawing.Point(190, 418)
        Me.Y_NumericUpDown2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.Y_NumericUpDown2.Name = "Y_NumericUpDown2"
        Me.Y_NumericUpDown2.Size = New System.Drawing.Size(60, 24)
        Me.Y_NumericUpDown2.TabIndex = 20
        Me.Y_NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'X_NumericUpDown3
        '
        Me.X_NumericUpDown3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X_NumericUpDown3.Location = New System.Drawing.Point(260, 372)
        Me.X_NumericUpDown3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.X_NumericUpDown3.Name = "X_NumericUpDown3"
        Me.X_NumericUpDown3.Size = New System.Drawing.Size(60, 24)
        Me.X_NumericUpDown3.TabIndex = 21
        Me.X_NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_CANCEL
        '
        Me.Button_CANCEL.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_CANCEL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CANCEL.ForeColor = System.Drawing.Color.Green
        Me.Button_CANCEL.Location = New System.Drawing.Point(436, 467)
        Me.Button_CANCEL.Name = "Button_CANCEL"
        Me.Button_CANCEL.Size = New System.Drawing.Size(114, 40)
        Me.Button_CANCEL.TabIndex = 2
        Me.Button_CANCEL.Text = "Cancel"
        Me.Button_CANCEL.UseVisualStyleBackColor = True
        '
        'Button_OK
        '
        Me.Button_OK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_OK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_OK.ForeColor = System.Drawing.Color.Red
        Me.Button_OK.Location = New System.Drawing.Point(188, 467)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(114, 40)
        Me.Button_OK.TabIndex = 1
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Frm_curve
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(731, 519)
        Me.Controls.Add(Me.Panel1)
        Me.MinimizeBox = False
        Me.Name = "Frm_curve"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Frm_curve"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.AxTChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y_NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X_NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y_NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X_NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y_NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X_NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y_NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X_NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X_NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y_NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y_NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X_NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X_NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y_NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y_NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X_NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_CANCEL As System.Windows.Forms.Button
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents Label_X As System.Windows.Forms.Label
    Friend WithEvents X_NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents X_NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents X_NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents X_NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents X_NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents X_NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents X_NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents X_NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_Y As System.Windows.Forms.Label
    Friend WithEvents Y_NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Y_NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Y_NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Y_NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Y_NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Y_NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Y_NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Y_NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button_UNIT As System.Windows.Forms.Button
    Friend WithEvents AxTChart1 As AxTeeChart.AxTChart
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
