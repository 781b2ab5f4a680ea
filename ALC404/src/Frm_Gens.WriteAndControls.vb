' Edits one configuration page of Frm_Gens at a time. WriteValue copies the controls for the page
' chosen by Define.Tag_treeview into fixed slots of Define.IndataConfig, and stores check boxes as
' 1 or 0. Each setting is shown on a TrackBar paired with a NumericUpDown and a value label. The
' two ValueChanged handlers feed each other, so either control can be edited, and the TrackBar
' handler rebuilds the label. The UL/OL controls are shared by the pages tagged 1057024 and
' 1057280: they are written to different slots, and their labels show volts or hertz depending on
' the current tag.
Partial Public Class Frm_Gens
    Inherits System.Windows.Forms.Form

    Private Sub WriteValue()
        Try
            ' Only the page whose tag matches is written; any other tag value leaves IndataConfig
            ' untouched.
            Select Case Define.Tag_treeview
                Case 1056768             '基本设置
                    ' SelectedIndex is stored as is, so -1 is written when nothing is selected.
                    Define.IndataConfig(98) = ComboBox_GensType.SelectedIndex
                    Define.IndataConfig(99) = IIf(CheckBox_DCgensetCheckACenable.Checked, 1, 0)
                    Define.IndataConfig(106) = ComboBox_DCgenset_AC_system.SelectedIndex
                    ' Val reads only the leading number of the combo text, so text with no leading
                    ' digits stores 0.
                    Define.IndataConfig(100) = Val(ComboBox_poles.Text)
                    Define.IndataConfig(101) = TrackBar_ratedVolt.Value
                    ' Stored in the trackbar's own units, tenths of a hertz, as the /10 in
                    ' TrackBarNum_Scroll shows; the UL/OL labels later read this slot back and
                    ' divide by 1000 after multiplying by a percentage.
                    Define.IndataConfig(102) = TrackBar_ratedFreq.Value
                    Define.IndataConfig(103) = TrackBar_loadVolt.Value
                    Define.IndataConfig(104) = TrackBar_transientDelay.Value
                    Define.IndataConfig(105) = TrackBar_loadFreq.Value
                    Define.IndataConfig(107) = IIf(CheckBox_PT.Checked, 1, 0)
                    Define.IndataConfig(108) = TrackBar_PT_primary.Value
                    Define.IndataConfig(109) = TrackBar_PT_secondary.Value
                ' Uses the same controls as case 1057280 but writes them to slots 110 to 129.
                ' Whatever the shared UL/OL controls show when WriteValue runs is saved to the
                ' page currently tagged.
                Case 1057024
                    'output_ovp
                    Define.IndataConfig(113) = IIf(CheckBox_UL_Shutdown.Checked, 1, 0)
                    ' Each group is stored as flag, level, delay; the warning groups store flag,
                    ' level, return level, delay.
                    Define.IndataConfig(114) = TrackBar_UL_Shutdown.Value
                    Define.IndataConfig(115) = TrackBar_UL_ShutdownDelay.Value
                    'output_ovp_alarm
                    Define.IndataConfig(126) = IIf(CheckBox_UL_Warn.Checked, 1, 0)
                    Define.IndataConfig(127) = TrackBar_UL_Warn.Value
                    Define.IndataConfig(128) = TrackBar_UL_WarnReturn.Value
                    Define.IndataConfig(129) = TrackBar_UL_WarnDelay.Value
                    'output_uvp
                    Define.IndataConfig(122) = IIf(CheckBox_OL_Warn.Checked, 1, 0)
                    Define.IndataConfig(123) = TrackBar_OL_Warn.Value
                    Define.IndataConfig(124) = TrackBar_OL_WarnReturn.Value
                    Define.IndataConfig(125) = TrackBar_OL_WarnDelay.Value
                    'output_uvp_light
                    Define.IndataConfig(110) = IIf(CheckBox_OL_Shutdown.Checked, 1, 0)
                    Define.IndataConfig(111) = TrackBar_OL_Shutdown.Value
                    Define.IndataConfig(112) = TrackBar_OL_ShutdownDelay.Value
                ' Second page using the shared UL/OL controls, writing to slots 116 to 121 and 130
                ' to 137 instead.
                Case 1057280
                    Define.IndataConfig(119) = IIf(CheckBox_UL_Shutdown.Checked, 1, 0)
                    Define.IndataConfig(120) = TrackBar_UL_Shutdown.Value
                    Define.IndataConfig(121) = TrackBar_UL_ShutdownDelay.Value
                    Define.IndataConfig(134) = IIf(CheckBox_UL_Warn.Checked, 1, 0)
                    Define.IndataConfig(135) = TrackBar_UL_Warn.Value
                    Define.IndataConfig(136) = TrackBar_UL_WarnReturn.Value
                    Define.IndataConfig(137) = TrackBar_UL_WarnDelay.Value
                    Define.IndataConfig(130) = IIf(CheckBox_OL_Warn.Checked, 1, 0)
                    Define.IndataConfig(131) = TrackBar_OL_Warn.Value
                    Define.IndataConfig(132) = TrackBar_OL_WarnReturn.Value
                    Define.IndataConfig(133) = TrackBar_OL_WarnDelay.Value
                    Define.IndataConfig(116) = IIf(CheckBox_OL_Shutdown.Checked, 1, 0)
                    Define.IndataConfig(117) = TrackBar_OL_Shutdown.Value
                    Define.IndataConfig(118) = TrackBar_OL_ShutdownDelay.Value
            End Select
        Catch ex As Exception
            ' Any exception is shown and swallowed, and slots assigned before the failing line
            ' keep their new values.
            MsgBox(ex.ToString)
        End Try
    End Sub
   
    ''' <summary>
    ''' Runs on every value change, including values set from code, and keeps the matching
    ''' NumericUpDown and label in step with the trackbar.
    ''' </summary>
    Private Sub TrackBarNum_Scroll(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles TrackBar_ratedVolt.ValueChanged, TrackBar_ratedFreq.ValueChanged, _
                                      TrackBar_loadVolt.ValueChanged, TrackBar_loadFreq.ValueChanged, _
                                      TrackBar_transientDelay.ValueChanged, _
                                      TrackBar_PT_primary.ValueChanged, TrackBar_PT_secondary.ValueChanged, _
                                      TrackBar_UL_Shutdown.ValueChanged, TrackBar_UL_ShutdownDelay.ValueChanged, TrackBar_UL_Warn.ValueChanged, TrackBar_UL_WarnReturn.ValueChanged, TrackBar_UL_WarnDelay.ValueChanged, _
                                      TrackBar_OL_Warn.ValueChanged, TrackBar_OL_WarnReturn.ValueChanged, TrackBar_OL_WarnDelay.ValueChanged, _
                                      TrackBar_OL_Shutdown.ValueChanged, TrackBar_OL_ShutdownDelay.ValueChanged
        ' The implicit conversion relies on every handled sender being a TrackBar; the Select
        ' below then compares control names as strings.
        Dim senderTrackBar As TrackBar = sender
        Select Case senderTrackBar.Name
            Case TrackBar_ratedVolt.Name                     '额定电压
                ' Setting the NumericUpDown raises MultiNumericUpDown_ValueChanged, which writes
                ' the same value back. TrackBar and NumericUpDown raise ValueChanged only on an
                ' actual change, so the round trip stops there. Both throw when a value falls
                ' outside Minimum/Maximum, so their ranges must agree.
                NumericUpDown_ratedVolt.Value = TrackBar_ratedVolt.Value
                Label_value_ratedVolt.Text = TrackBar_ratedVolt.Value & "V"
                ' The overvoltage label depends on the rated voltage too, so it is refreshed here
                ' as well; 230 V rated at 110 % gives CLng(253) = 253 V.
                Label_value_loadVolt.Text = TrackBar_loadVolt.Value & "%(" & CLng(TrackBar_ratedVolt.Value * TrackBar_loadVolt.Value / 100) & "V)"
            Case TrackBar_ratedFreq.Name                     '额定频率
                ' The trackbar holds tenths of a hertz, so 500 becomes 50.0 on the NumericUpDown
                ' and "50.0Hz" on the label.
                NumericUpDown_ratedFreq.Value = TrackBar_ratedFreq.Value / 10
                Label_value_ratedFreq.Text = Format((TrackBar_ratedFreq.Value / 10), "0.0") & "Hz"
                ' A percentage of the rated frequency in tenths, hence the division by 1000: 500 ×
                ' 110 / 1000 gives 55.0 Hz.
                Label_value_loadFreq.Text = TrackBar_loadFreq.Value & "%(" & Format(Val(TrackBar_ratedFreq.Value * TrackBar_loadFreq.Value / 1000), "0.0") & "Hz)"
            Case TrackBar_loadVolt.Name                       '过压百分比
                NumericUpDown_loadVolt.Value = TrackBar_loadVolt.Value
                Label_value_loadVolt.Text = TrackBar_loadVolt.Value & "%(" & CLng(TrackBar_ratedVolt.Value * TrackBar_loadVolt.Value / 100) & "V)"
            Case TrackBar_loadFreq.Name                       '过频百分比
                NumericUpDown_loadFreq.Value = TrackBar_loadFreq.Value
                Label_value_loadFreq.Text = TrackBar_loadFreq.Value & "%(" & Format(Val(TrackBar_ratedFreq.Value * TrackBar_loadFreq.Value / 1000), "0.0") & "Hz)"
            Case TrackBar_transientDelay.Name                 '动态响应
                ' Also kept in tenths, so a trackbar value of 25 shows as 2.5 s.
                NumericUpDown_transientDelay.Value = TrackBar_transientDelay.Value / 10
                Label_value_transientDelay.Text = Format((TrackBar_transientDelay.Value / 10), "0.0") & "s"
                '携带PT
            Case TrackBar_PT_primary.Name
                NumericUpDown_PT_primary.Value = TrackBar_PT_primary.Value
                Label_value_PT_primary.Text = TrackBar_PT_primary.Value & "V"
            Case TrackBar_PT_secondary.Name
                NumericUpDown_PT_secondary.Value = TrackBar_PT_secondary.Value
                Label_value_PT_secondary.Text = TrackBar_PT_secondary.Value & "V"
            Case TrackBar_UL_Shutdown.Name
                NumericUpDown_UL_Shutdown.Value = senderTrackBar.Value
                ' Each UL/OL level case repeats this branch: tag 1057280 treats the level as a
                ' share of frequency, and any other tag as a share of voltage.
                If Define.Tag_treeview = 1057280 Then
                    ' Reads the rated frequency stored in IndataConfig(102), not the live
                    ' trackbar. With 500 stored and 95 %, this gives 500 × 95 / 1000 = 47.5 Hz.
                    Label_value_UL_Shutdown.Text = senderTrackBar.Value & "%(" & Format(Val(Define.IndataConfig(102) * senderTrackBar.Value / 1000), "0.0") & "Hz)"
                Else
                    ' Uses the stored rated voltage in IndataConfig(101): 400 at 90 % gives 360 V.
                    ' Rated-value edits on the basic page change this text only once they are held
                    ' in IndataConfig.
                    Label_value_UL_Shutdown.Text = senderTrackBar.Value & "%(" & CLng(Define.IndataConfig(101) * senderTrackBar.Value / 100) & "V)"
                End If
            Case TrackBar_UL_ShutdownDelay.Name
                NumericUpDown_UL_ShutdownDelay.Value = senderTrackBar.Value
                ' Delay values go to the NumericUpDown unscaled, unlike the transient delay. The
                ' label text comes from Common.DisTime with the raw value and 1.
                Label_value_UL_ShutdownDelay.Text = Common.DisTime(senderTrackBar.Value, 1)
            Case TrackBar_UL_Warn.Name
                NumericUpDown_UL_Warn.Value = senderTrackBar.Value
                If Define.Tag_treeview = 1057280 Then
                    Label_value_UL_Warn.Text = senderTrackBar.Value & "%(" & Format(Val(Define.IndataConfig(102) * senderTrackBar.Value / 1000), "0.0") & "Hz)"
                Else
                    Label_value_UL_Warn.Text = senderTrackBar.Value & "%(" & CLng(Define.IndataConfig(101) * senderTrackBar.Value / 100) & "V)"
                End If
            Case TrackBar_UL_WarnReturn.Name
                NumericUpDown_UL_WarnReturn.Value = senderTrackBar.Value
                If Define.Tag_treeview = 1057280 Then
                    Label_value_UL_WarnReturn.Text = senderTrackBar.Value & "%(" & Format(Val(Define.IndataConfig(102) * senderTrackBar.Value / 1000), "0.0") & "Hz)"
                Else
                    Label_value_UL_WarnReturn.Text = senderTrackBar.Value & "%(" & CLng(Define.IndataConfig(101) * senderTrackBar.Value / 100) & "V)"
                End If
            Case TrackBar_UL_WarnDelay.Name
                NumericUpDown_UL_WarnDelay.Value = senderTrackBar.Value
                Label_value_UL_WarnDelay.Text = Common.DisTime(senderTrackBar.Value, 1)
            Case TrackBar_OL_Warn.Name
                NumericUpDown_OL_Warn.Value = senderTrackBar.Value
                If Define.Tag_treeview = 1057280 Then
                    Label_value_OL_Warn.Text = senderTrackBar.Value & "%(" & Format(Val(Define.IndataConfig(102) * senderTrackBar.Value / 1000), "0.0") & "Hz)"
                Else
                    Label_value_OL_Warn.Text = senderTrackBar.Value & "%(" & CLng(Define.IndataConfig(101) * senderTrackBar.Value / 100) & "V)"
                End If
            Case TrackBar_OL_WarnReturn.Name
                NumericUpDown_OL_WarnReturn.Value = senderTrackBar.Value
                If Define.Tag_treeview = 1057280 Then
                    Label_value_OL_WarnReturn.Text = senderTrackBar.Value & "%(" & Format(Val(Define.IndataConfig(102) * senderTrackBar.Value / 1000), "0.0") & "Hz)"
                Else
                    Label_value_OL_WarnReturn.Text = senderTrackBar.Value & "%(" & CLng(Define.IndataConfig(101) * senderTrackBar.Value / 100) & "V)"
                End If
            Case TrackBar_OL_WarnDelay.Name
                NumericUpDown_OL_WarnDelay.Value = senderTrackBar.Value
                Label_value_OL_WarnDelay.Text = Common.DisTime(senderTrackBar.Value, 1)
            Case TrackBar_OL_Shutdown.Name
                NumericUpDown_OL_Shutdown.Value = senderTrackBar.Value
                If Define.Tag_treeview = 1057280 Then
                    Label_value_OL_Shutdown.Text = senderTrackBar.Value & "%(" & Format(Val(Define.IndataConfig(102) * senderTrackBar.Value / 1000), "0.0") & "Hz)"
                Else
                    Label_value_OL_Shutdown.Text = senderTrackBar.Value & "%(" & CLng(Define.IndataConfig(101) * senderTrackBar.Value / 100) & "V)"
                End If
            Case TrackBar_OL_ShutdownDelay.Name
                NumericUpDown_OL_ShutdownDelay.Value = senderTrackBar.Value
                Label_value_OL_ShutdownDelay.Text = Common.DisTime(senderTrackBar.Value, 1)
        End Select
    End Sub
    ''' <summary>
    ''' The PT ratio trackbars in Panel_PT can be edited only while this box is ticked. WriteValue
    ''' still stores their values in slots 108 and 109 either way.
    ''' </summary>
    Private Sub CheckBox_PT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_PT.CheckedChanged
        Panel_PT.Enabled = CheckBox_PT.Checked
    End Sub
    ''' <summary>
    ''' Reverse direction of TrackBarNum_Scroll: pushes a typed value into the trackbar, whose own
    ''' handler then refreshes the label.
    ''' </summary>
    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                                                NumericUpDown_ratedVolt.ValueChanged, NumericUpDown_ratedFreq.ValueChanged, NumericUpDown_loadVolt.ValueChanged, NumericUpDown_loadFreq.ValueChanged, NumericUpDown_transientDelay.ValueChanged, _
                                                NumericUpDown_PT_primary.ValueChanged, NumericUpDown_PT_secondary.ValueChanged, _
                                                NumericUpDown_UL_Shutdown.ValueChanged, NumericUpDown_UL_ShutdownDelay.ValueChanged, NumericUpDown_UL_Warn.ValueChanged, NumericUpDown_UL_WarnReturn.ValueChanged, NumericUpDown_UL_WarnDelay.ValueChanged, _
                                                NumericUpDown_OL_Warn.ValueChanged, NumericUpDown_OL_WarnReturn.ValueChanged, NumericUpDown_OL_WarnDelay.ValueChanged, _
                                                NumericUpDown_OL_Shutdown.ValueChanged, NumericUpDown_OL_ShutdownDelay.ValueChanged

        Dim senderNumeric As NumericUpDown = sender
        Select Case senderNumeric.Name
            Case NumericUpDown_ratedVolt.Name                     '额定电压
                ' Convert.ToInt32 on a Decimal rounds to the nearest integer, with halves going to
                ' the even neighbour, before the trackbar's range check applies.
                TrackBar_ratedVolt.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_ratedFreq.Name                     '额定频率
                ' Scales hertz back to tenths, so 50.0 becomes 500.
                TrackBar_ratedFreq.Value = Convert.ToInt32(senderNumeric.Value * 10)
            Case NumericUpDown_loadVolt.Name                       '过压百分比
                TrackBar_loadVolt.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_loadFreq.Name                       '过频百分比
                TrackBar_loadFreq.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_transientDelay.Name                 '动态响应
                ' Scales seconds back to tenths, so 2.5 becomes 25, matching the /10 in
                ' TrackBarNum_Scroll.
                TrackBar_transientDelay.Value = Convert.ToInt32(senderNumeric.Value * 10)
                '携带PT
            Case NumericUpDown_PT_primary.Name
                TrackBar_PT_primary.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_PT_secondary.Name
                TrackBar_PT_secondary.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_UL_Shutdown.Name
                TrackBar_UL_Shutdown.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_UL_ShutdownDelay.Name
                TrackBar_UL_ShutdownDelay.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_UL_Warn.Name
                TrackBar_UL_Warn.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_UL_WarnReturn.Name
                TrackBar_UL_WarnReturn.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_UL_WarnDelay.Name
                TrackBar_UL_WarnDelay.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_OL_Warn.Name
                TrackBar_OL_Warn.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_OL_WarnReturn.Name
                TrackBar_OL_WarnReturn.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_OL_WarnDelay.Name
                TrackBar_OL_WarnDelay.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_OL_Shutdown.Name
                TrackBar_OL_Shutdown.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_OL_ShutdownDelay.Name
                TrackBar_OL_ShutdownDelay.Value = Convert.ToInt32(senderNumeric.Value)
        End Select
    End Sub
    Private Sub ComboBox_GensType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_GensType.SelectedIndexChanged
        ' Index 4 disables both frequency panels and reveals the DC-check-AC group; every other
        ' index does the opposite. WriteValue still stores the frequency trackbars and the AC
        ' options whatever this shows.
        If ComboBox_GensType.SelectedIndex = 4 Then
            Panel_ratedFreq.Enabled = False
            Panel_loadFreq.Enabled = False
            GroupBox_DC_Check_AC.Visible = True
        Else
            Panel_ratedFreq.Enabled = True
            Panel_loadFreq.Enabled = True
            GroupBox_DC_Check_AC.Visible = False
        End If
    End Sub
    Private Sub CheckBox_DCgensetCheckACenable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_DCgensetCheckACenable.CheckedChanged
        ' The AC system choice is editable only while the check box is ticked, yet WriteValue
        ' stores its SelectedIndex in slot 106 regardless.
        ComboBox_DCgenset_AC_system.Enabled = CheckBox_DCgensetCheckACenable.Checked
    End Sub
End Class
