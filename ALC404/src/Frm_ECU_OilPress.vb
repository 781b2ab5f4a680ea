''' <summary>
''' ECU 机油压力低警告/停机 (&amp;H104400). FrmMain sets GroupBox1.Text to the node text before Show.
''' Words 91-97 = ALC404_Config_engine 73-79 (base 18): 91 机油压力低警告使能, 92 阈值 kPa, 93 返回值 kPa,
''' 94 延时值 s, 95 机油压力低停机使能, 96 阈值 kPa, 97 延时值 s. Ranges as Frm_Sensor1's pressure
''' limits at its designer range: 0-1000 kPa, delays 0-3600 s.
''' </summary>
Public Class Frm_ECU_OilPress

    ''' <summary>
    ''' ReadWriteFlag 1 reloads the controls from IndataConfig, and 2 saves the controls into it.
    ''' Any other value does nothing.
    ''' </summary>
    Private Sub Frm_ECU_OilPress_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If Define.ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf Define.ReadWriteFlag = 2 Then
            WriteValue()
        End If
        ' Resetting the flag means a later Enabled toggle does nothing unless the flag is set
        ' again first.
        Define.ReadWriteFlag = 0
    End Sub

    Private Sub Frm_ECU_OilPress_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing copies the on-screen values into IndataConfig, so edits are not lost when the
        ' page changes.
        Call WriteValue()
    End Sub

    Private Sub Frm_ECU_OilPress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions are set before ReadValue, so the value labels refreshed by its ValueChanged
        ' events appear next to translated names.
        Linguister()
        ReadValue()
    End Sub

    Private Sub Linguister()
        ' Codes 0 and 2 share the same Chinese text on this page. Any other code gives English.
        If Define.InitValue.Item(1) = 0 Then
            CheckBox_lowerLimitWarn.Text = "机油压力低警告"
            CheckBox_lowerLimitShutdown.Text = "机油压力低停机"
            Label_name_lowerLimitWarn_setVal.Text = "阈值"
            Label_name_lowerLimitWarnReturn.Text = "返回值"
            Label_name_lowerLimitWarnDelay.Text = "延时值"
            Label_name_lowerLimitShutdown_setVal.Text = "阈值"
            Label_name_lowerLimitShutdownDelay.Text = "延时值"
        ElseIf Define.InitValue.Item(1) = 2 Then
            CheckBox_lowerLimitWarn.Text = "机油压力低警告"
            CheckBox_lowerLimitShutdown.Text = "机油压力低停机"
            Label_name_lowerLimitWarn_setVal.Text = "阈值"
            Label_name_lowerLimitWarnReturn.Text = "返回值"
            Label_name_lowerLimitWarnDelay.Text = "延时值"
            Label_name_lowerLimitShutdown_setVal.Text = "阈值"
            Label_name_lowerLimitShutdownDelay.Text = "延时值"
        Else
            CheckBox_lowerLimitWarn.Text = "Low Oil Pressure Warning"
            CheckBox_lowerLimitShutdown.Text = "Low Oil Pressure Shutdown"
            Label_name_lowerLimitWarn_setVal.Text = "SetVal"
            Label_name_lowerLimitWarnReturn.Text = "Return"
            Label_name_lowerLimitWarnDelay.Text = "Delay"
            Label_name_lowerLimitShutdown_setVal.Text = "SetVal"
            Label_name_lowerLimitShutdownDelay.Text = "Delay"
        End If
    End Sub

    Private Sub ReadValue()
        Try
            ' Any nonzero word counts as enabled. WriteValue always stores 1 or 0 back.
            CheckBox_lowerLimitWarn.Checked = (IndataConfig(91) <> 0)
            ' Setting TrackBar.Value raises ValueChanged, which also updates the paired
            ' NumericUpDown and the unit label. A stored value outside the bar's Minimum-Maximum
            ' throws. The catch then skips the rest, so later fields and both panels keep their
            ' previous state. For example, a threshold of 1200 against a 0-1000 bar stops here.
            TrackBar_lowerLimitWarn_setVal.Value = IndataConfig(92)
            TrackBar_lowerLimitWarnReturn.Value = IndataConfig(93)
            TrackBar_lowerLimitWarnDelay.Value = IndataConfig(94)
            CheckBox_lowerLimitShutdown.Checked = (IndataConfig(95) <> 0)
            TrackBar_lowerLimitShutdown_setVal.Value = IndataConfig(96)
            TrackBar_lowerLimitShutdownDelay.Value = IndataConfig(97)
        Catch ex As Exception
            MsgBox(Me.Text & "   " & Common.Info(info_Text.读取配置数据错误))
            Exit Sub
        End Try
        ' Setting Checked to its current value raises no CheckedChanged, so the panels are synced
        ' here explicitly.
        Panel_lowerLimitWarn.Enabled = CheckBox_lowerLimitWarn.Checked
        Panel_lowerLimitShutdown.Enabled = CheckBox_lowerLimitShutdown.Checked
    End Sub

    Public Sub WriteValue()
        Try
            ' IIf returns Object, so CUShort turns the boxed 1 or 0 into the word.
            IndataConfig(91) = CUShort(IIf(CheckBox_lowerLimitWarn.Checked, 1, 0))
            ' Values within 0-1000 kPa or 0-3600 s fit a 16-bit word unchanged.
            IndataConfig(92) = CUShort(TrackBar_lowerLimitWarn_setVal.Value)
            IndataConfig(93) = CUShort(TrackBar_lowerLimitWarnReturn.Value)
            IndataConfig(94) = CUShort(TrackBar_lowerLimitWarnDelay.Value)
            IndataConfig(95) = CUShort(IIf(CheckBox_lowerLimitShutdown.Checked, 1, 0))
            IndataConfig(96) = CUShort(TrackBar_lowerLimitShutdown_setVal.Value)
            IndataConfig(97) = CUShort(TrackBar_lowerLimitShutdownDelay.Value)
        Catch ex As Exception
            ' Words assigned before a failure keep their new values. Only the words from the
            ' failing line onward are left as they were.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Disabling the panel greys its controls but keeps their values. WriteValue still saves the
    ''' threshold, return value and delay with the enable word at 0.
    ''' </summary>
    Private Sub CheckBox_lowerLimitWarn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_lowerLimitWarn.CheckedChanged
        Panel_lowerLimitWarn.Enabled = CheckBox_lowerLimitWarn.Checked
    End Sub

    Private Sub CheckBox_lowerLimitShutdown_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_lowerLimitShutdown.CheckedChanged
        Panel_lowerLimitShutdown.Enabled = CheckBox_lowerLimitShutdown.Checked
    End Sub

    Private Sub MultiTrackBar_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar_lowerLimitWarn_setVal.ValueChanged, _
        TrackBar_lowerLimitWarnReturn.ValueChanged, TrackBar_lowerLimitWarnDelay.ValueChanged, _
        TrackBar_lowerLimitShutdown_setVal.ValueChanged, TrackBar_lowerLimitShutdownDelay.ValueChanged

        ' One handler serves all five bars and picks the target by comparing control names.
        Dim t As TrackBar = sender

        ' Psi = kPa × 0.145 and Bar = kPa / 100, as Frm_Sensor1 shows it.
        If t.Name = TrackBar_lowerLimitWarn_setVal.Name Then
            ' This assignment raises the NumericUpDown's ValueChanged, which sets the bar back to
            ' the same value. A TrackBar raises no event when its value does not change, so the
            ' two handlers do not loop.
            NumericUpDown_lowerLimitWarn_setVal.Value = t.Value
            ' For example, 300 kPa shows as "300kPa(43.50Psi,3.00Bar)".
            Label_value_lowerLimitWarn_setVal.Text = t.Value & "kPa(" & Format(t.Value * 0.145, "0.00") & "Psi," & Format(t.Value / 100, "0.00") & "Bar)"
        ElseIf t.Name = TrackBar_lowerLimitWarnReturn.Name Then
            NumericUpDown_lowerLimitWarnReturn.Value = t.Value
            Label_value_lowerLimitWarnReturn.Text = t.Value & "kPa(" & Format(t.Value * 0.145, "0.00") & "Psi," & Format(t.Value / 100, "0.00") & "Bar)"
        ElseIf t.Name = TrackBar_lowerLimitWarnDelay.Name Then
            NumericUpDown_lowerLimitWarnDelay.Value = t.Value
            ' Delay bars show their seconds through Common.DisTime instead of a unit suffix.
            Label_value_lowerLimitWarnDelay.Text = Common.DisTime(t.Value, 1)
        ElseIf t.Name = TrackBar_lowerLimitShutdown_setVal.Name Then
            NumericUpDown_lowerLimitShutdown_setVal.Value = t.Value
            Label_value_lowerLimitShutdown_setVal.Text = t.Value & "kPa(" & Format(t.Value * 0.145, "0.00") & "Psi," & Format(t.Value / 100, "0.00") & "Bar)"
        ElseIf t.Name = TrackBar_lowerLimitShutdownDelay.Name Then
            NumericUpDown_lowerLimitShutdownDelay.Value = t.Value
            Label_value_lowerLimitShutdownDelay.Text = Common.DisTime(t.Value, 1)
        End If
    End Sub

    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_lowerLimitWarn_setVal.ValueChanged, _
        NumericUpDown_lowerLimitWarnReturn.ValueChanged, NumericUpDown_lowerLimitWarnDelay.ValueChanged, _
        NumericUpDown_lowerLimitShutdown_setVal.ValueChanged, NumericUpDown_lowerLimitShutdownDelay.ValueChanged

        ' Convert.ToInt32 rounds a Decimal to the nearest integer, with halves going to the even
        ' number.
        Dim t As NumericUpDown = sender

        If t.Name = NumericUpDown_lowerLimitWarn_setVal.Name Then
            ' Setting the bar raises MultiTrackBar_ValueChanged, so typing in the box also
            ' refreshes the unit label.
            TrackBar_lowerLimitWarn_setVal.Value = Convert.ToInt32(t.Value)
        ElseIf t.Name = NumericUpDown_lowerLimitWarnReturn.Name Then
            TrackBar_lowerLimitWarnReturn.Value = Convert.ToInt32(t.Value)
        ElseIf t.Name = NumericUpDown_lowerLimitWarnDelay.Name Then
            TrackBar_lowerLimitWarnDelay.Value = Convert.ToInt32(t.Value)
        ElseIf t.Name = NumericUpDown_lowerLimitShutdown_setVal.Name Then
            TrackBar_lowerLimitShutdown_setVal.Value = Convert.ToInt32(t.Value)
        ElseIf t.Name = NumericUpDown_lowerLimitShutdownDelay.Name Then
            TrackBar_lowerLimitShutdownDelay.Value = Convert.ToInt32(t.Value)
        End If
    End Sub
End Class
