''' <summary>
''' The output fields Frm_Out_Relay leaves alone, as a dialog its button opens. Output n (1-7) at
''' 303 + ALC404_Config_Output member, mapped by name:
''' 输出按键 = ParaSet.Key_Output index (0-6); 有效时间段 = ParaSet.EngState index (0-16, the list the
''' print-out uses for this field, FrmMain.Print.vb); 延时输出时间 in 0.1 s (0-36000, printed /10
''' there); 持续输出时间 in s (0-3600); 断线检测 0/1.
''' </summary>
Public Class Frm_Out_Delay_User

    ' Per output: 输出按键, 有效时间段, 延时输出时间, 持续输出时间, 断线检测.
    Private ReadOnly 字(,) As Integer = { _
        {ALC404_Config_Output.开关量输出口1输出按键, ALC404_Config_Output.开关量输出口1有效时间段, ALC404_Config_Output.开关量输出口1延时输出时间, ALC404_Config_Output.开关量输出口1持续输出时间, ALC404_Config_Output.开关量输出口1断线检测}, _
        {ALC404_Config_Output.开关量输出口2输出按键, ALC404_Config_Output.开关量输出口2有效时间段, ALC404_Config_Output.开关量输出口2延时输出时间, ALC404_Config_Output.开关量输出口2持续输出时间, ALC404_Config_Output.开关量输出口2断线检测}, _
        {ALC404_Config_Output.开关量输出口3输出按键, ALC404_Config_Output.开关量输出口3有效时间段, ALC404_Config_Output.开关量输出口3延时输出时间, ALC404_Config_Output.开关量输出口3持续输出时间, ALC404_Config_Output.开关量输出口3断线检测}, _
        {ALC404_Config_Output.开关量输出口4输出按键, ALC404_Config_Output.开关量输出口4有效时间段, ALC404_Config_Output.开关量输出口4延时输出时间, ALC404_Config_Output.开关量输出口4持续输出时间, ALC404_Config_Output.开关量输出口4断线检测}, _
        {ALC404_Config_Output.开关量输出口5输出按键, ALC404_Config_Output.开关量输出口5有效时间段, ALC404_Config_Output.开关量输出口5延时输出时间, ALC404_Config_Output.开关量输出口5持续输出时间, ALC404_Config_Output.开关量输出口5断线检测}, _
        {ALC404_Config_Output.开关量输出口6输出按键, ALC404_Config_Output.开关量输出口6有效时间段, ALC404_Config_Output.开关量输出口6延时输出时间, ALC404_Config_Output.开关量输出口6持续输出时间, ALC404_Config_Output.开关量输出口6断线检测}, _
        {ALC404_Config_Output.开关量输出口7输出按键, ALC404_Config_Output.开关量输出口7有效时间段, ALC404_Config_Output.开关量输出口7延时输出时间, ALC404_Config_Output.开关量输出口7持续输出时间, ALC404_Config_Output.开关量输出口7断线检测}}

    ''' <summary>
    ''' Uses the same request protocol through Define.ReadWriteFlag: 1 loads all seven outputs, 2
    ''' stores them, and the flag is cleared afterwards.
    ''' </summary>
    Private Sub Frm_Out_Delay_User_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If Define.ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf Define.ReadWriteFlag = 2 Then
            WriteValue()
        End If
        Define.ReadWriteFlag = 0
    End Sub

    Private Sub Frm_Out_Delay_User_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the dialog stores all seven outputs into IndataConfig.
        Call WriteValue()
    End Sub

    Private Sub Frm_Out_Delay_User_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each output's controls are found by name in GroupBox1, with suffixes 1 to 7. A control
        ' that is not a direct child of GroupBox1 with that exact name comes back as Nothing.
        For i As Integer = 1 To 7
            Dim key As ComboBox = GroupBox1.Controls("ComboBox_key_output" & i)
            Dim period As ComboBox = GroupBox1.Controls("ComboBox_period_output" & i)
            ' The lists are cleared first, so loading the form again does not add the items twice.
            key.Items.Clear()
            period.Items.Clear()
            ' InitValue(1) equal to 0 or 2 fills the Chinese lists and 1 the English ones. Any
            ' other value leaves both lists empty, so ReadValue cannot select an entry.
            If (Define.InitValue.Item(1) = 0) OrElse (Define.InitValue.Item(1) = 2) Then
                key.Items.AddRange(ParaSet.Key_Output_C)
                period.Items.AddRange(ParaSet.EngState_C)
            ElseIf (Define.InitValue.Item(1) = 1) Then
                key.Items.AddRange(ParaSet.Key_Output_E)
                period.Items.AddRange(ParaSet.EngState_E)
            End If
        Next
        Linguister()
        ReadValue()
    End Sub

    Private Sub Linguister()
        ' Both 0 and 2 give the same Chinese captions. Any other value, including those that left
        ' the lists empty, gives English.
        If Define.InitValue.Item(1) = 0 Then
            Me.Text = "开关量输出口延时设置"
            GroupBox1.Text = "开关量输出口设置内容"
            Label_name_index.Text = "输出口"
            Label_name_key.Text = "输出按键"
            Label_name_period.Text = "有效时间段"
            Label_name_delay.Text = "延时输出时间"
            Label_name_hold.Text = "持续输出时间"
            Label_name_break.Text = "断线检测"
            Button_OK.Text = "确定"
        ElseIf Define.InitValue.Item(1) = 2 Then
            Me.Text = "开关量输出口延时设置"
            GroupBox1.Text = "开关量输出口设置内容"
            Label_name_index.Text = "输出口"
            Label_name_key.Text = "输出按键"
            Label_name_period.Text = "有效时间段"
            Label_name_delay.Text = "延时输出时间"
            Label_name_hold.Text = "持续输出时间"
            Label_name_break.Text = "断线检测"
            Button_OK.Text = "确定"
        Else
            Me.Text = "Output Delay Settings"
            GroupBox1.Text = "Output Options"
            Label_name_index.Text = "Output"
            Label_name_key.Text = "Key"
            Label_name_period.Text = "Time Period"
            Label_name_delay.Text = "Delay Time"
            Label_name_hold.Text = "Hold Time"
            Label_name_break.Text = "Break Detect"
            Button_OK.Text = "OK"
        End If
    End Sub

    ''' <summary>
    ''' Row i of 字 is output i + 1, and each word address is 303 plus the ALC404_Config_Output
    ''' member. For example, output 3's delay comes from 303 + 字(2, 2). An exception stops the loop
    ''' at that output and shows the read error.
    ''' </summary>
    Private Sub ReadValue()
        Try
            For i As Integer = 0 To 6
                CType(GroupBox1.Controls("ComboBox_key_output" & (i + 1)), ComboBox).SelectedIndex = IndataConfig(303 + 字(i, 0))
                CType(GroupBox1.Controls("ComboBox_period_output" & (i + 1)), ComboBox).SelectedIndex = IndataConfig(303 + 字(i, 1))
                ' The labels follow the sliders only through ValueChanged, which fires only when
                ' the loaded value differs from the slider's current one.
                CType(GroupBox1.Controls("TrackBar_delay_output" & (i + 1)), TrackBar).Value = IndataConfig(303 + 字(i, 2))
                CType(GroupBox1.Controls("TrackBar_hold_output" & (i + 1)), TrackBar).Value = IndataConfig(303 + 字(i, 3))
                CType(GroupBox1.Controls("CheckBox_break_output" & (i + 1)), CheckBox).Checked = (IndataConfig(303 + 字(i, 4)) <> 0)
            Next
        Catch ex As Exception
            MsgBox(Me.Text & "   " & Common.Info(info_Text.读取配置数据错误))
        End Try
    End Sub

    ''' <summary>
    ''' Public, so it can be called from outside the dialog as well as from the close and request
    ''' handlers. Outputs are written in order 1 to 7, and a failure leaves the earlier outputs
    ''' already stored.
    ''' </summary>
    Public Sub WriteValue()
        Try
            For i As Integer = 0 To 6
                ' An empty selection gives -1 and CUShort throws; words written before it keep their values.
                IndataConfig(303 + 字(i, 0)) = CUShort(CType(GroupBox1.Controls("ComboBox_key_output" & (i + 1)), ComboBox).SelectedIndex)
                IndataConfig(303 + 字(i, 1)) = CUShort(CType(GroupBox1.Controls("ComboBox_period_output" & (i + 1)), ComboBox).SelectedIndex)
                IndataConfig(303 + 字(i, 2)) = CUShort(CType(GroupBox1.Controls("TrackBar_delay_output" & (i + 1)), TrackBar).Value)
                IndataConfig(303 + 字(i, 3)) = CUShort(CType(GroupBox1.Controls("TrackBar_hold_output" & (i + 1)), TrackBar).Value)
                ' IIf returns an Object holding 1 or 0, and CUShort turns it into the stored word.
                IndataConfig(303 + 字(i, 4)) = CUShort(IIf(CType(GroupBox1.Controls("CheckBox_break_output" & (i + 1)), CheckBox).Checked, 1, 0))
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps each TrackBar's NumericUpDown and value label (same name after the type prefix) in step.
    ''' Delay bars count tenths of a second, shown as Frm_StateDelay shows its pulse times.
    ''' </summary>
    Private Sub MultiTrackBar_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _
        TrackBar_delay_output1.ValueChanged, TrackBar_delay_output2.ValueChanged, TrackBar_delay_output3.ValueChanged, TrackBar_delay_output4.ValueChanged, _
        TrackBar_delay_output5.ValueChanged, TrackBar_delay_output6.ValueChanged, TrackBar_delay_output7.ValueChanged, _
        TrackBar_hold_output1.ValueChanged, TrackBar_hold_output2.ValueChanged, TrackBar_hold_output3.ValueChanged, TrackBar_hold_output4.ValueChanged, _
        TrackBar_hold_output5.ValueChanged, TrackBar_hold_output6.ValueChanged, TrackBar_hold_output7.ValueChanged

        ' The partner controls are found by swapping the name prefix. For example,
        ' TrackBar_delay_output3 pairs with NumericUpDown_delay_output3 and
        ' Label_value_delay_output3.
        Dim t As TrackBar = sender
        Dim n As NumericUpDown = GroupBox1.Controls(t.Name.Replace("TrackBar", "NumericUpDown"))
        Dim l As Label = GroupBox1.Controls(t.Name.Replace("TrackBar", "Label_value"))

        If t.Name.StartsWith("TrackBar_delay") Then
            ' The delay box shows seconds with a tenth, so a slider value of 125 shows as 12.5.
            n.Value = t.Value / 10
            ' Three label forms are used: 120 is passed to DisTime as 12 whole seconds, 7 shows as
            ' 700ms, and 125 shows as DisTime of 12 followed by 500ms.
            If t.Value Mod 10 = 0 Then
                l.Text = Common.DisTime(CUInt(t.Value \ 10), 1)
            ElseIf t.Value < 10 Then
                l.Text = (t.Value Mod 10) * 100 & "ms"
            Else
                l.Text = Common.DisTime(CUInt(t.Value \ 10), 1) & " " & (t.Value Mod 10) * 100 & "ms"
            End If
        Else
            ' Hold sliders are in whole seconds, so the box and DisTime take the value unchanged.
            n.Value = t.Value
            l.Text = Common.DisTime(CUInt(t.Value), 1)
        End If
    End Sub

    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _
        NumericUpDown_delay_output1.ValueChanged, NumericUpDown_delay_output2.ValueChanged, NumericUpDown_delay_output3.ValueChanged, NumericUpDown_delay_output4.ValueChanged, _
        NumericUpDown_delay_output5.ValueChanged, NumericUpDown_delay_output6.ValueChanged, NumericUpDown_delay_output7.ValueChanged, _
        NumericUpDown_hold_output1.ValueChanged, NumericUpDown_hold_output2.ValueChanged, NumericUpDown_hold_output3.ValueChanged, NumericUpDown_hold_output4.ValueChanged, _
        NumericUpDown_hold_output5.ValueChanged, NumericUpDown_hold_output6.ValueChanged, NumericUpDown_hold_output7.ValueChanged

        Dim n As NumericUpDown = sender
        ' The slider is found by replacing the NumericUpDown prefix with TrackBar; its
        ' ValueChanged then refreshes the box and label with the same value.
        Dim t As TrackBar = GroupBox1.Controls(n.Name.Replace("NumericUpDown", "TrackBar"))

        If n.Name.StartsWith("NumericUpDown_delay") Then
            ' Seconds go back to tenths, so 12.5 becomes 125. Convert.ToInt32 rounds any finer
            ' fraction to the nearest integer, with halves going to even.
            t.Value = Convert.ToInt32(n.Value * 10)
        Else
            t.Value = Convert.ToInt32(n.Value)
        End If
    End Sub
End Class
