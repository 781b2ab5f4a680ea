''' <summary>
''' ECU 水温高警告/停机 (&amp;H104300). FrmMain sets GroupBox1.Text to the node text before Show.
''' Words 84-90 = ALC404_Config_engine 66-72 (base 18): 84 水温高警告使能, 85 阈值 °C, 86 返回值 °C,
''' 87 延时值 s, 88 水温高停机使能, 89 阈值 °C, 90 延时值 s. Ranges as Frm_Sensor1's temperature
''' limits: 0-1000 °C, delays 0-3600 s.
''' </summary>
Public Class Frm_ECU_WaterTemp

    ''' <summary>
    ''' ReadWriteFlag 1 reloads the controls from IndataConfig, and 2 stores them back. Other values
    ''' leave both untouched.
    ''' </summary>
    Private Sub Frm_ECU_WaterTemp_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If Define.ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf Define.ReadWriteFlag = 2 Then
            WriteValue()
        End If
        ' Clearing the flag makes each request act once. The next Enabled change needs the flag
        ' set again.
        Define.ReadWriteFlag = 0
    End Sub

    Private Sub Frm_ECU_WaterTemp_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saving on close keeps edits in IndataConfig after the page is replaced.
        Call WriteValue()
    End Sub

    Private Sub Frm_ECU_WaterTemp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions come first, so the value labels filled during ReadValue already sit beside
        ' translated names.
        Linguister()
        ReadValue()
    End Sub

    Private Sub Linguister()
        ' Codes 0 and 2 both use the simplified text on this page. Every other code gives English.
        If Define.InitValue.Item(1) = 0 Then
            CheckBox_upperLimitWarn.Text = "水温高警告"
            CheckBox_upperLimitShutdown.Text = "水温高停机"
            Label_name_upperLimitWarn_setVal.Text = "阈值"
            Label_name_upperLimitWarnReturn.Text = "返回值"
            Label_name_upperLimitWarnDelay.Text = "延时值"
            Label_name_upperLimitShutdown_setVal.Text = "阈值"
            Label_name_upperLimitShutdownDelay.Text = "延时值"
        ElseIf Define.InitValue.Item(1) = 2 Then
            CheckBox_upperLimitWarn.Text = "水温高警告"
            CheckBox_upperLimitShutdown.Text = "水温高停机"
            Label_name_upperLimitWarn_setVal.Text = "阈值"
            Label_name_upperLimitWarnReturn.Text = "返回值"
            Label_name_upperLimitWarnDelay.Text = "延时值"
            Label_name_upperLimitShutdown_setVal.Text = "阈值"
            Label_name_upperLimitShutdownDelay.Text = "延时值"
        Else
            CheckBox_upperLimitWarn.Text = "High Water Temp Warning"
            CheckBox_upperLimitShutdown.Text = "High Water Temp Shutdown"
            Label_name_upperLimitWarn_setVal.Text = "SetVal"
            Label_name_upperLimitWarnReturn.Text = "Return"
            Label_name_upperLimitWarnDelay.Text = "Delay"
            Label_name_upperLimitShutdown_setVal.Text = "SetVal"
            Label_name_upperLimitShutdownDelay.Text = "Delay"
        End If
    End Sub

    Private Sub ReadValue()
        Try
            ' Any nonzero word reads as enabled, while WriteValue writes back exactly 1 or 0.
            CheckBox_upperLimitWarn.Checked = (IndataConfig(84) <> 0)
            ' Each Value assignment raises ValueChanged, which fills the paired NumericUpDown and
            ' the °C/°F label. A word outside the bar's range throws. The rest of the fields and
            ' the panel sync are then skipped, and those controls keep their earlier values.
            TrackBar_upperLimitWarn_setVal.Value = IndataConfig(85)
            TrackBar_upperLimitWarnReturn.Value = IndataConfig(86)
            TrackBar_upperLimitWarnDelay.Value = IndataConfig(87)
            CheckBox_upperLimitShutdown.Checked = (IndataConfig(88) <> 0)
            TrackBar_upperLimitShutdown_setVal.Value = IndataConfig(89)
            TrackBar_upperLimitShutdownDelay.Value = IndataConfig(90)
        Catch ex As Exception
            MsgBox(Me.Text & "   " & Common.Info(info_Text.读取配置数据错误))
            Exit Sub
        End Try
        ' No CheckedChanged fires when Checked keeps its value, so the panels are set here as
        ' well.
        Panel_upperLimitWarn.Enabled = CheckBox_upperLimitWarn.Checked
        Panel_upperLimitShutdown.Enabled = CheckBox_upperLimitShutdown.Checked
    End Sub

    Public Sub WriteValue()
        Try
            ' IIf yields a boxed Object, and CUShort converts it to the 0 or 1 stored in the word.
            IndataConfig(84) = CUShort(IIf(CheckBox_upperLimitWarn.Checked, 1, 0))
            IndataConfig(85) = CUShort(TrackBar_upperLimitWarn_setVal.Value)
            IndataConfig(86) = CUShort(TrackBar_upperLimitWarnReturn.Value)
            IndataConfig(87) = CUShort(TrackBar_upperLimitWarnDelay.Value)
            IndataConfig(88) = CUShort(IIf(CheckBox_upperLimitShutdown.Checked, 1, 0))
            IndataConfig(89) = CUShort(TrackBar_upperLimitShutdown_setVal.Value)
            IndataConfig(90) = CUShort(TrackBar_upperLimitShutdownDelay.Value)
        Catch ex As Exception
            ' On a failure, words assigned before it already hold the new values. The failing word
            ' and those after it are unchanged.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' A disabled panel keeps its values, so the threshold, return value and delay are still
    ''' written even when the enable word is 0.
    ''' </summary>
    Private Sub CheckBox_upperLimitWarn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_upperLimitWarn.CheckedChanged
        Panel_upperLimitWarn.Enabled = CheckBox_upperLimitWarn.Checked
    End Sub

    Private Sub CheckBox_upperLimitShutdown_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_upperLimitShutdown.CheckedChanged
        Panel_upperLimitShutdown.Enabled = CheckBox_upperLimitShutdown.Checked
    End Sub

    Private Sub MultiTrackBar_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar_upperLimitWarn_setVal.ValueChanged, _
        TrackBar_upperLimitWarnReturn.ValueChanged, TrackBar_upperLimitWarnDelay.ValueChanged, _
        TrackBar_upperLimitShutdown_setVal.ValueChanged, TrackBar_upperLimitShutdownDelay.ValueChanged

        ' All five bars share this handler, which chooses the target by control name.
        Dim t As TrackBar = sender

        ' °F = 32 + °C × 1.8, as Frm_Sensor1 shows it.
        If t.Name = TrackBar_upperLimitWarn_setVal.Name Then
            ' This assignment raises the box's ValueChanged, which writes the same value back to
            ' the bar. The bar raises nothing for an unchanged value, so the exchange stops after
            ' one round.
            NumericUpDown_upperLimitWarn_setVal.Value = t.Value
            ' For example, 95 °C gives 32 + 171 = 203, shown as "95°C(203°F)". The format rounds
            ' to whole degrees, so 1 °C (33.8) shows as 34.
            Label_value_upperLimitWarn_setVal.Text = t.Value & "°C(" & Format(32 + t.Value * 1.8, "0;-0;0") & "°F)"
        ElseIf t.Name = TrackBar_upperLimitWarnReturn.Name Then
            NumericUpDown_upperLimitWarnReturn.Value = t.Value
            Label_value_upperLimitWarnReturn.Text = t.Value & "°C(" & Format(32 + t.Value * 1.8, "0;-0;0") & "°F)"
        ElseIf t.Name = TrackBar_upperLimitWarnDelay.Name Then
            NumericUpDown_upperLimitWarnDelay.Value = t.Value
            ' Delays show their seconds through Common.DisTime instead of a fixed unit.
            Label_value_upperLimitWarnDelay.Text = Common.DisTime(t.Value, 1)
        ElseIf t.Name = TrackBar_upperLimitShutdown_setVal.Name Then
            NumericUpDown_upperLimitShutdown_setVal.Value = t.Value
            Label_value_upperLimitShutdown_setVal.Text = t.Value & "°C(" & Format(32 + t.Value * 1.8, "0;-0;0") & "°F)"
        ElseIf t.Name = TrackBar_upperLimitShutdownDelay.Name Then
            NumericUpDown_upperLimitShutdownDelay.Value = t.Value
            Label_value_upperLimitShutdownDelay.Text = Common.DisTime(t.Value, 1)
        End If
    End Sub

    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_upperLimitWarn_setVal.ValueChanged, _
        NumericUpDown_upperLimitWarnReturn.ValueChanged, NumericUpDown_upperLimitWarnDelay.ValueChanged, _
        NumericUpDown_upperLimitShutdown_setVal.ValueChanged, NumericUpDown_upperLimitShutdownDelay.ValueChanged

        ' Convert.ToInt32 rounds a Decimal to the nearest integer, with halves going to even.
        Dim t As NumericUpDown = sender

        If t.Name = NumericUpDown_upperLimitWarn_setVal.Name Then
            ' Setting the bar raises MultiTrackBar_ValueChanged, so typed values also refresh the
            ' °C/°F label.
            TrackBar_upperLimitWarn_setVal.Value = Convert.ToInt32(t.Value)
        ElseIf t.Name = NumericUpDown_upperLimitWarnReturn.Name Then
            TrackBar_upperLimitWarnReturn.Value = Convert.ToInt32(t.Value)
        ElseIf t.Name = NumericUpDown_upperLimitWarnDelay.Name Then
            TrackBar_upperLimitWarnDelay.Value = Convert.ToInt32(t.Value)
        ElseIf t.Name = NumericUpDown_upperLimitShutdown_setVal.Name Then
            TrackBar_upperLimitShutdown_setVal.Value = Convert.ToInt32(t.Value)
        ElseIf t.Name = NumericUpDown_upperLimitShutdownDelay.Name Then
            TrackBar_upperLimitShutdownDelay.Value = Convert.ToInt32(t.Value)
        End If
    End Sub
End Class
