' Edits the load settings held in the shared IndataConfig array at indices 138 to 156: current
' transformer, rated current, light count, single-light rated current, over-current protection,
' light-fault detection and low-fuel light reduction. ReadValue copies the stored values into
' track bars, check boxes and combo boxes, and WriteValue copies them back. Each track bar is
' paired with a NumericUpDown and a value label. TrackBarNum_Scroll and
' MultiNumericUpDown_ValueChanged keep each pair in step and rebuild the labels, including derived
' amp figures. The shared ReadWriteFlag decides whether an enable toggle reads or writes, and
' closing the form always writes.
Imports NorleNix
Imports NorleNix.SharedFun
Imports ALC404.ParaSet
Imports ALC404.Define
Imports ALC404.Common
Public Class Frm_Loads

    Private Sub Frm_Loads_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged

        ' Runs on every enable or disable toggle; the shared ReadWriteFlag picks the direction: 1
        ' reloads the controls from IndataConfig, 2 saves them into it, and any other value does
        ' nothing.
        If ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf ReadWriteFlag = 2 Then
            WriteValue()
        End If

    End Sub

    Private Sub Frm_Loads_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saves the controls into IndataConfig on close, so edits made here remain in the shared
        ' array after the form is gone.
        Call WriteValue()
    End Sub

    Private Sub Frm_Loads_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim i As Integer = Nothing

        ' The action list is filled with items 1 to 3 of the chosen language table. WriteValue
        ' stores SelectedIndex + 1, so the first item is saved as code 1.
        ComboBox_ocAct.Items.Clear()
        If InitValue(1) = 0 Then
            For i = 1 To 3
                ComboBox_ocAct.Items.Add(Action_C(i))
            Next
        ElseIf InitValue(1) = 1 Then
            For i = 1 To 3
                ComboBox_ocAct.Items.Add(Action_E(i))
            Next
        End If

        If InitValue(1) = 0 Then
            ' The light-fault list uses items 0 to 3, and its SelectedIndex is stored unchanged,
            ' unlike the over-current action list.
            For i = 0 To 3
                ComboBox_lightFaultAct.Items.Add(LightFaultAction_C(i))
            Next
        ElseIf InitValue(1) = 1 Then
            For i = 0 To 3
                ComboBox_lightFaultAct.Items.Add(LightFaultAction_E(i))
            Next
        End If

        ' Captions are set before ReadValue runs, because ReadValue may replace the CT caption
        ' with the Hall-sensor text.
        Call Linguister()
        ReadValue()
        ' The CheckedChanged handler fires only when Checked actually changes, so the panel is
        ' synced here once in case the loaded value matches the designer default.
        Panel_overCurrentProtect.Enabled = CheckBox_OC.Checked
    End Sub

    Private Sub Linguister()
        ' Values 0 and 2 give the same Chinese captions, and any other value gives English. Longer
        ' English captions get 32-pixel-high bounds so they can wrap onto two lines.
        If InitValue(1) = 0 Then
            GroupBox2.Text = "负载选项"
            Label_name_CT.Text = "电流互感器变比"
            Label_name_ratedCurrent.Text = "额定满载电流"
            Label_name_lightNum.Text = "灯总数设置"
            Label_name_singleLightRatedCurrent.Text = "单个灯额定电流"
            Label_name_singleLightRatedCurrent.SetBounds(3, 91, 136, 16)
            CheckBox_OC.Text = "过流保护"
            Label_name_OC.Text = "过载电流"
            Label_name_multiply.Text = "延时倍率"
            Label_name_ocAct.Text = "过流保护动作"
            CheckBox_lowFuelLevel_lightOff.Text = "燃油位下降减灯设置"
            Label_name_lowFuelLevel_setVal.Text = "减少开灯数量液位"
            Label_name_lowFuelLevel_returnVal.Text = "恢复开灯数量液位"
            Label_name_lowFuelLevel_delay.Text = "延时值"
            Label_name_lowFuelLevel_lightOnNum.Text = "允许开灯个数"
            Label_name_lowFuelLevel_setVal.SetBounds(3, 14, 136, 16)
            Label_name_lowFuelLevel_returnVal.SetBounds(3, 47, 136, 16)
            Label_name_lowFuelLevel_delay.SetBounds(3, 80, 136, 16)
            Label_name_lowFuelLevel_lightOnNum.SetBounds(3, 113, 136, 16)
            CheckBox_lightFault.Text = "灯故障检测设置"
            Label_name_LightFault_setVal.Text = "单个灯故障阈值"
            Label_name_LightFault_delay.Text = "延时值"
            Label_name_lightFaultAct.Text = "灯故障动作"
        ElseIf InitValue(1) = 2 Then
            GroupBox2.Text = "负载选项"
            Label_name_CT.Text = "电流互感器变比"
            Label_name_ratedCurrent.Text = "额定满载电流"
            Label_name_lightNum.Text = "灯总数设置"
            Label_name_singleLightRatedCurrent.Text = "单个灯额定电流"
            Label_name_singleLightRatedCurrent.SetBounds(3, 91, 136, 16)
            CheckBox_OC.Text = "过流保护"
            Label_name_OC.Text = "过载电流"
            Label_name_multiply.Text = "延时倍率"
            Label_name_ocAct.Text = "过流保护动作"
            CheckBox_lowFuelLevel_lightOff.Text = "燃油位下降减灯设置"
            Label_name_lowFuelLevel_setVal.Text = "减少开灯数量液位"
            Label_name_lowFuelLevel_returnVal.Text = "恢复开灯数量液位"
            Label_name_lowFuelLevel_delay.Text = "延时值"
            Label_name_lowFuelLevel_lightOnNum.Text = "允许开灯个数"
            Label_name_lowFuelLevel_setVal.SetBounds(3, 14, 136, 16)
            Label_name_lowFuelLevel_returnVal.SetBounds(3, 47, 136, 16)
            Label_name_lowFuelLevel_delay.SetBounds(3, 80, 136, 16)
            Label_name_lowFuelLevel_lightOnNum.SetBounds(3, 113, 136, 16)
            CheckBox_lightFault.Text = "灯故障检测设置"
            Label_name_LightFault_setVal.Text = "单个灯故障阈值"
            Label_name_LightFault_delay.Text = "延时值"
            Label_name_lightFaultAct.Text = "灯故障动作"
        Else
            GroupBox2.Text = "Load Options"
            Label_name_CT.Text = "Current Transform"
            Label_name_ratedCurrent.Text = "Rated Current"
            Label_name_lightNum.Text = "Light Amount Config"
            Label_name_singleLightRatedCurrent.Text = "Single Light Rated Current"
            Label_name_singleLightRatedCurrent.SetBounds(3, 87, 136, 32)
            CheckBox_OC.Text = "Over Current Protect Configure"
            Label_name_OC.Text = "SetVal"
            Label_name_multiply.Text = "Time Multiplier"
            Label_name_ocAct.Text = "Action"
            CheckBox_lowFuelLevel_lightOff.Text = "Low Fuel Level Reduce Light Amount"
            Label_name_lowFuelLevel_setVal.Text = "Reduce Light-On Amount Level"
            Label_name_lowFuelLevel_returnVal.Text = "Recover Light-On Amount Level"
            Label_name_lowFuelLevel_delay.Text = "Delay"
            Label_name_lowFuelLevel_lightOnNum.Text = "Allow Light-On Amount"
            Label_name_lowFuelLevel_setVal.SetBounds(3, 5, 136, 32)
            Label_name_lowFuelLevel_returnVal.SetBounds(3, 40, 136, 32)
            Label_name_lowFuelLevel_delay.SetBounds(3, 80, 136, 16)
            Label_name_lowFuelLevel_lightOnNum.SetBounds(3, 105, 136, 32)
            CheckBox_lightFault.Text = "Light Fault Check Configure"
            Label_name_LightFault_setVal.Text = "Single Light Fault SetVal"
            Label_name_LightFault_delay.Text = "Delay"
            Label_name_lightFaultAct.Text = "Light Fault Action"
            Label_name_LightFault_setVal.SetBounds(3, 8, 136, 32)
        End If
    End Sub

    Private Sub CheckBox_OC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_OC.CheckedChanged
        Panel_overCurrentProtect.Enabled = CheckBox_OC.Checked
    End Sub

    Private Sub CheckBox_lightFault_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_lightFault.CheckedChanged
        Panel_lightFault.Enabled = CheckBox_lightFault.Checked
    End Sub

    Private Sub CheckBox_lowFuelLevel_lightOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_lowFuelLevel_lightOff.CheckedChanged
        Panel_lowFuelLevel_lightOff.Enabled = CheckBox_lowFuelLevel_lightOff.Checked
    End Sub

    ''' <summary>
    ''' When BitByteN reports position 2 of real-time byte 28 as set, the sensor type is read from
    ''' config index 415; otherwise it is read from index 98. Either way, a value of 4 means the CT
    ''' field is shown in amps rather than as a ratio.
    ''' </summary>
    Private Function IsHallSensor() As Boolean
        If BitByteN(RealTimeByteData(28), 2) Then
            Return IndataConfig(415) = 4
        End If
        Return IndataConfig(98) = 4
    End Function

    Private Sub ReadValue()
        ' A field that fails, such as a stored value outside its track bar's range, keeps its old
        ' value; the read goes on with the next field, and the read-error message is shown once.
        On Error Resume Next
            ' The maximum is set before the stored count is assigned below, so the range check
            ' uses 4. The label briefly shows the old value until it is rebuilt further down.
            If InitValue(0) = "ALC404" Then
                Label_range_lightNum.Text = "(1-4)"
                TrackBar_lightNum.Maximum = 4
                NumericUpDown_lightNum.Maximum = 4
                Label_value_lightNum.Text = TrackBar_lightNum.Value
            Else
                Label_range_lightNum.Text = "(1-4)"
                TrackBar_lightNum.Maximum = 4
                NumericUpDown_lightNum.Maximum = 4
                Label_value_lightNum.Text = TrackBar_lightNum.Value
            End If


            ' Only the Hall case changes the CT caption, unit and range text. Otherwise the
            ' caption set by Linguister stays.
            If IsHallSensor() Then
                If InitValue(1) = 0 Then
                    Label_name_CT.Text = "霍尔电流传感器规格"
                Else
                    Label_name_CT.Text = "Hall Current Sensor"
                End If
                Label_unit_CT.Text = "A"
                Label_range_CT.Text = "(5-6000)A"
            End If

            ' Each assignment raises ValueChanged and so refreshes the paired numeric box and
            ' label.
            TrackBar_CT.Value = IndataConfig(138)
            TrackBar_ratedCurrent.Value = IndataConfig(139)
            TrackBar_lightNum.Value = IndataConfig(146)
            TrackBar_singleLightRatedCurrent.Value = IndataConfig(147)
            ' Any nonzero stored flag checks the box. WriteValue saves it back as 1, so a stored 3
            ' is rewritten as 1.
            CheckBox_OC.Checked = IndataConfig(140) <> 0
            TrackBar_OC.Value = IndataConfig(141)
            TrackBar_multiply.Value = IndataConfig(145)
            ' A stored 1-based action code becomes a 0-based list index. For example, code 2
            ' selects the second item.
            ComboBox_ocAct.SelectedIndex = IndataConfig(142) - 1
            CheckBox_lightFault.Checked = IndataConfig(153) <> 0
            TrackBar_LightFault_setVal.Value = IndataConfig(154)
            TrackBar_LightFault_delay.Value = IndataConfig(155)
            ComboBox_lightFaultAct.SelectedIndex = IndataConfig(156)
            CheckBox_lowFuelLevel_lightOff.Checked = IndataConfig(149) <> 0
            TrackBar_lowFuelLevel_setVal.Value = IndataConfig(150)
            TrackBar_lowFuelLevel_returnVal.Value = IndataConfig(151)
            TrackBar_lowFuelLevel_delay.Value = IndataConfig(152)
            TrackBar_lowFuelLevel_lightOnNum.Value = IndataConfig(148)

            ' The labels are rebuilt here as well, because a track bar whose value did not change
            ' raises no ValueChanged event and its label would otherwise keep stale text.
            If IsHallSensor() Then
                Label_value_CT.Text = TrackBar_CT.Value & "A"
            Else
                Label_value_CT.Text = TrackBar_CT.Value & "/5"
            End If

            Label_value_ratedCurrent.Text = TrackBar_ratedCurrent.Value & "A"
            Label_value_lightNum.Text = TrackBar_lightNum.Value
            Label_value_singleLightRatedCurrent.Text = Format(TrackBar_singleLightRatedCurrent.Value / 100, "0.00") & "A"
            ' The over-current setting is a percentage of the stored rated current. For example,
            ' rated 200 and setting 110 gives "110%(220A)". CLng rounds half-way cases to the
            ' nearest even number.
            Label_value_OC.Text = TrackBar_OC.Value & "%(" & CLng(IndataConfig(139) * TrackBar_OC.Value / 100) & "A)"
            Label_value_multiply.Text = TrackBar_multiply.Value
            ' The single-light current is stored in hundredths of an amp, so the product is
            ' divided by 10000. For example, 150 (1.50 A) at 80 % gives "80%(1.20A)".
            Label_value_LightFault_setVal.Text = TrackBar_LightFault_setVal.Value & "%(" & Format(IndataConfig(147) * TrackBar_LightFault_setVal.Value / 10000, "0.00") & "A)"
            Label_value_LightFault_delay.Text = DisTime(TrackBar_LightFault_delay.Value, 1)
            Label_value_lowFuelLevel_setVal.Text = TrackBar_lowFuelLevel_setVal.Value & "%"
            Label_value_lowFuelLevel_returnVal.Text = TrackBar_lowFuelLevel_returnVal.Value & "%"
            Label_value_lowFuelLevel_delay.Text = DisTime(TrackBar_lowFuelLevel_delay.Value, 1)
            Label_value_lowFuelLevel_lightOnNum.Text = TrackBar_lowFuelLevel_lightOnNum.Value
        If Err.Number <> 0 Then
            MsgBox(Text & "   " + Info(info_Text.读取配置数据错误), MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub WriteValue()
        Try
            ' Every field is written from its control regardless of whether the matching panel is
            ' enabled. A disabled feature therefore still keeps its last values.
            IndataConfig(138) = TrackBar_CT.Value
            IndataConfig(139) = TrackBar_ratedCurrent.Value
            IndataConfig(146) = TrackBar_lightNum.Value
            IndataConfig(147) = TrackBar_singleLightRatedCurrent.Value
            IndataConfig(140) = IIf(CheckBox_OC.Checked, 1, 0)
            IndataConfig(141) = TrackBar_OC.Value
            ' If nothing is selected, SelectedIndex is -1, so this stores 0 here and -1 at index
            ' 156 below.
            IndataConfig(142) = ComboBox_ocAct.SelectedIndex + 1
            IndataConfig(145) = TrackBar_multiply.Value
            IndataConfig(153) = IIf(CheckBox_lightFault.Checked, 1, 0)
            IndataConfig(154) = TrackBar_LightFault_setVal.Value
            IndataConfig(155) = TrackBar_LightFault_delay.Value
            IndataConfig(156) = ComboBox_lightFaultAct.SelectedIndex '注意从0开始
            IndataConfig(149) = IIf(CheckBox_lowFuelLevel_lightOff.Checked, 1, 0)
            IndataConfig(150) = TrackBar_lowFuelLevel_setVal.Value
            IndataConfig(151) = TrackBar_lowFuelLevel_returnVal.Value
            IndataConfig(152) = TrackBar_lowFuelLevel_delay.Value
            IndataConfig(148) = TrackBar_lowFuelLevel_lightOnNum.Value
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub TrackBarNum_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_LightFault_delay.ValueChanged, TrackBar_LightFault_setVal.ValueChanged, TrackBar_lowFuelLevel_setVal.ValueChanged, TrackBar_lowFuelLevel_returnVal.ValueChanged, TrackBar_lowFuelLevel_lightOnNum.ValueChanged, TrackBar_multiply.ValueChanged, TrackBar_OC.ValueChanged, TrackBar_singleLightRatedCurrent.ValueChanged, TrackBar_CT.ValueChanged, TrackBar_ratedCurrent.ValueChanged, TrackBar_lightNum.ValueChanged, TrackBar_lowFuelLevel_delay.ValueChanged
        ' One handler serves all twelve track bars and dispatches on the control name. Each branch
        ' copies the value into the paired NumericUpDown and rebuilds the label.
        Dim track As TrackBar = DirectCast(sender, TrackBar)
        Select Case track.Name
            Case TrackBar_CT.Name
                ' Setting the numeric box raises its ValueChanged, which writes the same value
                ' back to this track bar. TrackBar raises no event when the value is unchanged, so
                ' the round trip stops after one step.
                NumericUpDown_CT.Value = track.Value
                If IsHallSensor() Then
                    ' For example, 300 shows as "300A" for a Hall sensor and as "300/5" for a
                    ' ratio transformer.
                    Label_value_CT.Text = track.Value & "A"
                Else
                    Label_value_CT.Text = track.Value & "/5"
                End If
            Case TrackBar_ratedCurrent.Name
                NumericUpDown_ratedCurrent.Value = TrackBar_ratedCurrent.Value
                Label_value_ratedCurrent.Text = TrackBar_ratedCurrent.Value & "A"
                ' Rated current feeds the over-current amp figure, so that label is refreshed here
                ' too. Otherwise it would show the old amps until the percentage moved.
                Label_value_OC.Text = TrackBar_OC.Value & "%(" & CLng(TrackBar_ratedCurrent.Value * TrackBar_OC.Value / 100) & "A)"
            Case TrackBar_lightNum.Name
                NumericUpDown_lightNum.Value = TrackBar_lightNum.Value
                Label_value_lightNum.Text = TrackBar_lightNum.Value
            Case TrackBar_singleLightRatedCurrent.Name
                ' The track bar holds hundredths of an amp while the numeric box holds amps, so
                ' 125 on the bar becomes 1.25 in the box.
                NumericUpDown_singleLightRatedCurrent.Value = TrackBar_singleLightRatedCurrent.Value / 100
                Label_value_singleLightRatedCurrent.Text = Format(TrackBar_singleLightRatedCurrent.Value / 100, "0.00") & "A"
                ' The light-fault threshold is a percentage of this current, so its label is
                ' rebuilt whenever the single-light current changes.
                Label_value_LightFault_setVal.Text = TrackBar_LightFault_setVal.Value & "%(" & Format(TrackBar_singleLightRatedCurrent.Value * TrackBar_LightFault_setVal.Value / 10000, "0.00") & "A)"
            Case TrackBar_OC.Name
                NumericUpDown_OC.Value = TrackBar_OC.Value
                Label_value_OC.Text = TrackBar_OC.Value & "%(" & CLng(TrackBar_ratedCurrent.Value * TrackBar_OC.Value / 100) & "A)"
            Case TrackBar_multiply.Name
                NumericUpDown_multiply.Value = TrackBar_multiply.Value
                Label_value_multiply.Text = TrackBar_multiply.Value
            Case TrackBar_LightFault_setVal.Name
                NumericUpDown_LightFault_setVal.Value = track.Value
                ' The same /10000 scaling as in ReadValue is used here, but it reads the live
                ' single-light track bar rather than the stored value.
                Label_value_LightFault_setVal.Text = track.Value & "%(" & Format(TrackBar_singleLightRatedCurrent.Value * track.Value / 10000, "0.00") & "A)"
            Case TrackBar_LightFault_delay.Name
                NumericUpDown_LightFault_delay.Value = track.Value
                ' Both delay labels take their text from DisTime with a second argument of 1,
                ' rather than printing the raw track value.
                Label_value_LightFault_delay.Text = DisTime(track.Value, 1)
            Case TrackBar_lowFuelLevel_setVal.Name
                NumericUpDown_lowFuelLevel_setVal.Value = TrackBar_lowFuelLevel_setVal.Value
                Label_value_lowFuelLevel_setVal.Text = TrackBar_lowFuelLevel_setVal.Value & "%"
            Case TrackBar_lowFuelLevel_returnVal.Name
                NumericUpDown_lowFuelLevel_returnVal.Value = TrackBar_lowFuelLevel_returnVal.Value
                Label_value_lowFuelLevel_returnVal.Text = TrackBar_lowFuelLevel_returnVal.Value & "%"
            Case TrackBar_lowFuelLevel_delay.Name
                NumericUpDown_lowFuelLevel_delay.Value = track.Value
                Label_value_lowFuelLevel_delay.Text = DisTime(track.Value, 1)
            Case TrackBar_lowFuelLevel_lightOnNum.Name
                NumericUpDown_lowFuelLevel_lightOnNum.Value = TrackBar_lowFuelLevel_lightOnNum.Value
                Label_value_lowFuelLevel_lightOnNum.Text = TrackBar_lowFuelLevel_lightOnNum.Value

        End Select
    End Sub

    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_ratedCurrent.ValueChanged, NumericUpDown_OC.ValueChanged, NumericUpDown_multiply.ValueChanged, NumericUpDown_singleLightRatedCurrent.ValueChanged, NumericUpDown_LightFault_setVal.ValueChanged, NumericUpDown_LightFault_delay.ValueChanged, NumericUpDown_lowFuelLevel_setVal.ValueChanged, NumericUpDown_lowFuelLevel_returnVal.ValueChanged, NumericUpDown_lowFuelLevel_delay.ValueChanged, NumericUpDown_lowFuelLevel_lightOnNum.ValueChanged, NumericUpDown_lightNum.ValueChanged, NumericUpDown_CT.ValueChanged
        ' This is the reverse path: a typed value is pushed into the matching track bar, and that
        ' bar's ValueChanged handler then rebuilds the label.
        Dim Multi As NumericUpDown = DirectCast(sender, NumericUpDown)
        Select Case Multi.Name
            Case NumericUpDown_CT.Name
                TrackBar_CT.Value = NumericUpDown_CT.Value
            Case NumericUpDown_ratedCurrent.Name
                TrackBar_ratedCurrent.Value = NumericUpDown_ratedCurrent.Value
            Case NumericUpDown_lightNum.Name
                TrackBar_lightNum.Value = NumericUpDown_lightNum.Value
            Case NumericUpDown_singleLightRatedCurrent.Name
                ' Amps are scaled back to hundredths; for example, 1.25 becomes 125. Any leftover
                ' fraction is rounded when the Decimal is assigned to the Integer property.
                TrackBar_singleLightRatedCurrent.Value = NumericUpDown_singleLightRatedCurrent.Value * 100
            Case NumericUpDown_OC.Name
                TrackBar_OC.Value = NumericUpDown_OC.Value
            Case NumericUpDown_multiply.Name
                TrackBar_multiply.Value = NumericUpDown_multiply.Value
            Case NumericUpDown_LightFault_setVal.Name
                TrackBar_LightFault_setVal.Value = NumericUpDown_LightFault_setVal.Value
            Case NumericUpDown_LightFault_delay.Name
                TrackBar_LightFault_delay.Value = NumericUpDown_LightFault_delay.Value
            Case NumericUpDown_lowFuelLevel_setVal.Name
                TrackBar_lowFuelLevel_setVal.Value = NumericUpDown_lowFuelLevel_setVal.Value
            Case NumericUpDown_lowFuelLevel_returnVal.Name
                TrackBar_lowFuelLevel_returnVal.Value = NumericUpDown_lowFuelLevel_returnVal.Value
            Case NumericUpDown_lowFuelLevel_delay.Name
                TrackBar_lowFuelLevel_delay.Value = NumericUpDown_lowFuelLevel_delay.Value
            Case NumericUpDown_lowFuelLevel_lightOnNum.Name
                ' A typed value outside the track bar's Minimum–Maximum range makes the assignment
                ' throw, and this handler has no error handling of its own.
                TrackBar_lowFuelLevel_lightOnNum.Value = NumericUpDown_lowFuelLevel_lightOnNum.Value
        End Select
    End Sub

End Class
