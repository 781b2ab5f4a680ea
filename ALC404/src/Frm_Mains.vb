''' <summary>
''' 市电设置 (ALC404_Config_mains, IndataConfig 415-439). Like Frm_Gens, one form serves three
''' pages chosen by Tag_treeview: &amp;H102500 options, &amp;H102600 voltage limits, &amp;H102700
''' frequency limits; FrmMain shows Panel_MainsOpt or Panel_UnderOverLimit_Protect. The limit pages
''' share one set of controls: the voltage words start at 424, the frequency words at 432, each
''' as over warning (enable, threshold %, return %, delay) then under warning.
''' </summary>
Public Class Frm_Mains

    ''' <summary>
    ''' Enabled changes are used as a request: ReadWriteFlag 1 reloads the page's controls from
    ''' IndataConfig, 2 stores them back, and any other value does nothing. The flag is cleared in
    ''' every case, so each request runs once and a later Enabled change with no new flag set does
    ''' nothing.
    ''' </summary>
    Private Sub Frm_Mains_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
        If (ReadWriteFlag = 1) Then
            ReadValue()
        ElseIf (ReadWriteFlag = 2) Then
            WriteValue()
        End If
        ReadWriteFlag = 0
    End Sub
    ''' <summary>
    ''' Closing the form stores the current page into IndataConfig, so edits are kept even when no
    ''' write request came through ReadWriteFlag.
    ''' </summary>
    Private Sub Frm_Mains_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    Private Sub Frm_Mains_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' InitValue(1) equal to 0 or 2 selects the Chinese lists and any other value the English
        ' ones; Linguister uses the same test. The combo must be filled before ReadValue sets
        ' SelectedIndex, because an index beyond the item count throws and ends the read with the
        ' error message.
        If (InitValue(1) = 0) OrElse (InitValue(1) = 2) Then
            ComboBox_mainsType.Items.AddRange(MainsType_C)
        Else
            ComboBox_mainsType.Items.AddRange(MainsType_E)
        End If
        ' Linguister reads Tag_treeview, so the warning check boxes are worded for whichever limit
        ' page the form was opened for.
        Linguister()
        ' ReadValue must run before the three panel lines below, because they copy the check
        ' states it has just loaded.
        ReadValue()
        ' CheckedChanged fires only on a change, so the panels are synced here.
        Panel_PT.Enabled = CheckBox_PT.Checked
        Panel_OL_Warn.Enabled = CheckBox_OL_Warn.Checked
        Panel_UL_Warn.Enabled = CheckBox_UL_Warn.Checked
    End Sub

    ''' <summary>
    ''' Sets every caption from InitValue(1), using the same language test as the load handler. The
    ''' two warning check boxes are shared by both limit pages, so they are worded for frequency on
    ''' &amp;H102700 and for voltage on any other Tag_treeview.
    ''' </summary>
    Private Sub Linguister()
        If (InitValue(1) = 0) OrElse (InitValue(1) = 2) Then
            GroupBox_mainsOpt.Text = "市电选项"
            Label_name_mainsType.Text = "市电供电类型"
            Label_name_ratedVolt.Text = "市电额定电压"
            Label_name_ratedFreq.Text = "市电额定频率"
            Label_name_normalDelay.Text = "市电正常延时"
            Label_name_abnormalDelay.Text = "市电异常延时"
            CheckBox_PT.Text = "电压互感器"
            Label_name_PT_primary.Text = "初级电压"
            Label_name_PT_secondary.Text = "次级电压"
            If Tag_treeview = &H102700 Then
                CheckBox_OL_Warn.Text = "市电过频警告"
                CheckBox_UL_Warn.Text = "市电欠频警告"
            Else
                CheckBox_OL_Warn.Text = "市电过压警告"
                CheckBox_UL_Warn.Text = "市电欠压警告"
            End If
            Label_name_OL_Warn.Text = "阈值"
            Label_name_OL_WarnReturn.Text = "返回值"
            Label_name_OL_WarnDelay.Text = "延时值"
            Label_name_UL_Warn.Text = "阈值"
            Label_name_UL_WarnReturn.Text = "返回值"
            Label_name_UL_WarnDelay.Text = "延时值"
        Else
            GroupBox_mainsOpt.Text = "Mains Options"
            Label_name_mainsType.Text = "Mains Type"
            Label_name_ratedVolt.Text = "Rated Voltage"
            Label_name_ratedFreq.Text = "Rated Frequency"
            Label_name_normalDelay.Text = "Mains Normal Delay"
            Label_name_abnormalDelay.Text = "Mains Abnormal Delay"
            CheckBox_PT.Text = "Voltage Transform(PT)"
            Label_name_PT_primary.Text = "PT Primary"
            Label_name_PT_secondary.Text = "PT Secondary"
            If Tag_treeview = &H102700 Then
                CheckBox_OL_Warn.Text = "Over Frequency Warn"
                CheckBox_UL_Warn.Text = "Under Frequency Warn"
            Else
                CheckBox_OL_Warn.Text = "Over Voltage Warn"
                CheckBox_UL_Warn.Text = "Under Voltage Warn"
            End If
            Label_name_OL_Warn.Text = "SetVal"
            Label_name_OL_WarnReturn.Text = "Return"
            Label_name_OL_WarnDelay.Text = "Delay"
            Label_name_UL_Warn.Text = "SetVal"
            Label_name_UL_WarnReturn.Text = "Return"
            Label_name_UL_WarnDelay.Text = "Delay"
        End If
    End Sub

    ''' <summary>
    ''' Loads only the words that belong to the current page. Any exception, such as a stored value
    ''' outside a slider's Minimum/Maximum or an index outside the combo list, leaves the controls
    ''' set up to that point, shows the read error and returns before the label refresh.
    ''' </summary>
    Private Sub ReadValue()
        Dim b As Integer
        Try
            Select Case Tag_treeview
                Case &H102500
                    ' Setting SelectedIndex raises SelectedIndexChanged when the index changes,
                    ' and that handler locks the rated-frequency row for index 4.
                    ComboBox_mainsType.SelectedIndex = IndataConfig(415)
                    TrackBar_ratedVolt.Value = IndataConfig(416)
                    TrackBar_ratedFreq.Value = IndataConfig(417)
                    TrackBar_normalDelay.Value = IndataConfig(418)
                    TrackBar_abnormalDelay.Value = IndataConfig(419)
                    ' Any nonzero word counts as enabled; WriteValue stores 1 or 0 back. Word 420
                    ' is neither read nor written by this form.
                    CheckBox_PT.Checked = (IndataConfig(421) <> 0)
                    TrackBar_PT_primary.Value = IndataConfig(422)
                    TrackBar_PT_secondary.Value = IndataConfig(423)
                Case &H102600, &H102700
                    ' The two limit pages use the same layout of eight words from base b. For
                    ' example, the under-frequency return value is read from 432 + 6 = 438.
                    b = IIf(Tag_treeview = &H102600, 424, 432)
                    ' As on Frm_Gens, a DC supply (type 4) has no frequency to protect.
                    If (Tag_treeview = &H102700) And (IndataConfig(415) = 4) Then
                        Panel_UnderOverLimit_Protect.Enabled = False
                    End If
                    ' Words b to b+3 hold the over warning and words b+4 to b+7 hold the under
                    ' warning, in the order enable, threshold, return, delay.
                    CheckBox_OL_Warn.Checked = (IndataConfig(b) <> 0)
                    TrackBar_OL_Warn.Value = IndataConfig(b + 1)
                    TrackBar_OL_WarnReturn.Value = IndataConfig(b + 2)
                    TrackBar_OL_WarnDelay.Value = IndataConfig(b + 3)
                    CheckBox_UL_Warn.Checked = (IndataConfig(b + 4) <> 0)
                    TrackBar_UL_Warn.Value = IndataConfig(b + 5)
                    TrackBar_UL_WarnReturn.Value = IndataConfig(b + 6)
                    TrackBar_UL_WarnDelay.Value = IndataConfig(b + 7)
            End Select
        Catch ex As Exception
            MsgBox(Text & "   " & Info(info_Text.读取配置数据错误))
            Return
        End Try
        ' A loaded value equal to the slider's old one raises no ValueChanged, so every label
        ' is refreshed here.
        For Each tb As TrackBar In New TrackBar() {TrackBar_ratedVolt, TrackBar_ratedFreq, TrackBar_normalDelay, TrackBar_abnormalDelay, _
                                                    TrackBar_PT_primary, TrackBar_PT_secondary, _
                                                    TrackBar_OL_Warn, TrackBar_OL_WarnReturn, TrackBar_OL_WarnDelay, _
                                                    TrackBar_UL_Warn, TrackBar_UL_WarnReturn, TrackBar_UL_WarnDelay}
            ' The handler is called directly, with each slider as sender. Its Select Case matches
            ' on Name, so this works without a real event. On the options page the limit sliders
            ' are refreshed as well, even though nothing was loaded into them.
            TrackBarNum_Scroll(tb, EventArgs.Empty)
        Next
    End Sub

    ''' <summary>
    ''' Mirrors ReadValue word for word for the current page. An exception shows the full exception
    ''' text, and the words of the page written before the failure keep their new values.
    ''' </summary>
    Private Sub WriteValue()
        Dim b As Integer
        Try
            Select Case Tag_treeview
                Case &H102500
                    IndataConfig(415) = ComboBox_mainsType.SelectedIndex
                    IndataConfig(416) = TrackBar_ratedVolt.Value
                    IndataConfig(417) = TrackBar_ratedFreq.Value
                    IndataConfig(418) = TrackBar_normalDelay.Value
                    IndataConfig(419) = TrackBar_abnormalDelay.Value
                    ' Written as 1 or 0, whatever nonzero value was read.
                    IndataConfig(421) = IIf(CheckBox_PT.Checked, 1, 0)
                    IndataConfig(422) = TrackBar_PT_primary.Value
                    IndataConfig(423) = TrackBar_PT_secondary.Value
                Case &H102600, &H102700
                    ' Uses the same base as ReadValue, so each limit page writes back only its own
                    ' eight words.
                    b = IIf(Tag_treeview = &H102600, 424, 432)
                    IndataConfig(b) = IIf(CheckBox_OL_Warn.Checked, 1, 0)
                    IndataConfig(b + 1) = TrackBar_OL_Warn.Value
                    IndataConfig(b + 2) = TrackBar_OL_WarnReturn.Value
                    IndataConfig(b + 3) = TrackBar_OL_WarnDelay.Value
                    IndataConfig(b + 4) = IIf(CheckBox_UL_Warn.Checked, 1, 0)
                    IndataConfig(b + 5) = TrackBar_UL_Warn.Value
                    IndataConfig(b + 6) = TrackBar_UL_WarnReturn.Value
                    IndataConfig(b + 7) = TrackBar_UL_WarnDelay.Value
            End Select
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' A limit in percent of the stored rated voltage (416) or, on the frequency page, of the
    ''' rated frequency in tenths (417): 230 V at 120% shows 120%(276V), 500 at 110% 110%(55.0Hz).
    ''' </summary>
    Private Function LimitText(ByVal percent As Integer) As String
        ' The percentages are worked out from the stored words 416 and 417, not from the sliders.
        ' The shown volts or hertz therefore follow the rated values last written from the options
        ' page.
        If Tag_treeview = &H102700 Then
            Return percent & "%(" & Format(IndataConfig(417) * percent / 1000, "0.0") & "Hz)"
        Else
            ' CLng rounds half to even. For example, 233 V at 50% gives 116.5, which is shown as
            ' 116V.
            Return percent & "%(" & CLng(IndataConfig(416) * percent / 100) & "V)"
        End If
    End Function

    Private Sub TrackBarNum_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                              Handles TrackBar_ratedVolt.ValueChanged, TrackBar_ratedFreq.ValueChanged, _
                                      TrackBar_normalDelay.ValueChanged, TrackBar_abnormalDelay.ValueChanged, _
                                      TrackBar_PT_primary.ValueChanged, TrackBar_PT_secondary.ValueChanged, _
                                      TrackBar_OL_Warn.ValueChanged, TrackBar_OL_WarnReturn.ValueChanged, TrackBar_OL_WarnDelay.ValueChanged, _
                                      TrackBar_UL_Warn.ValueChanged, TrackBar_UL_WarnReturn.ValueChanged, TrackBar_UL_WarnDelay.ValueChanged
        ' The sender is matched by control Name, so the same routine serves real ValueChanged
        ' events and the direct calls made by ReadValue.
        Dim senderTrackBar As TrackBar = sender
        Select Case senderTrackBar.Name
            Case TrackBar_ratedVolt.Name
                ' Setting the NumericUpDown raises its ValueChanged.
                ' MultiNumericUpDown_ValueChanged then writes the same number back to this slider,
                ' which raises no further event because the value is unchanged, so the pair does
                ' not loop.
                NumericUpDown_ratedVolt.Value = senderTrackBar.Value
                Label_value_ratedVolt.Text = senderTrackBar.Value & "V"
            Case TrackBar_ratedFreq.Name
                ' Tenths of a hertz: 500 shows as 50.0Hz.
                NumericUpDown_ratedFreq.Value = senderTrackBar.Value / 10
                Label_value_ratedFreq.Text = Format(senderTrackBar.Value / 10, "0.0") & "Hz"
            Case TrackBar_normalDelay.Name
                NumericUpDown_normalDelay.Value = senderTrackBar.Value
                ' Both delay labels are formatted by Common.DisTime with the slider value and 1.
                Label_value_normalDelay.Text = Common.DisTime(senderTrackBar.Value, 1)
            Case TrackBar_abnormalDelay.Name
                NumericUpDown_abnormalDelay.Value = senderTrackBar.Value
                Label_value_abnormalDelay.Text = Common.DisTime(senderTrackBar.Value, 1)
            Case TrackBar_PT_primary.Name
                NumericUpDown_PT_primary.Value = senderTrackBar.Value
                Label_value_PT_primary.Text = senderTrackBar.Value & "V"
            Case TrackBar_PT_secondary.Name
                NumericUpDown_PT_secondary.Value = senderTrackBar.Value
                Label_value_PT_secondary.Text = senderTrackBar.Value & "V"
            Case TrackBar_OL_Warn.Name
                NumericUpDown_OL_Warn.Value = senderTrackBar.Value
                ' The four threshold and return labels go through LimitText, so the same slider
                ' value reads as volts on one page and hertz on the other.
                Label_value_OL_Warn.Text = LimitText(senderTrackBar.Value)
            Case TrackBar_OL_WarnReturn.Name
                NumericUpDown_OL_WarnReturn.Value = senderTrackBar.Value
                Label_value_OL_WarnReturn.Text = LimitText(senderTrackBar.Value)
            Case TrackBar_OL_WarnDelay.Name
                NumericUpDown_OL_WarnDelay.Value = senderTrackBar.Value
                Label_value_OL_WarnDelay.Text = Common.DisTime(senderTrackBar.Value, 1)
            Case TrackBar_UL_Warn.Name
                NumericUpDown_UL_Warn.Value = senderTrackBar.Value
                Label_value_UL_Warn.Text = LimitText(senderTrackBar.Value)
            Case TrackBar_UL_WarnReturn.Name
                NumericUpDown_UL_WarnReturn.Value = senderTrackBar.Value
                Label_value_UL_WarnReturn.Text = LimitText(senderTrackBar.Value)
            Case TrackBar_UL_WarnDelay.Name
                NumericUpDown_UL_WarnDelay.Value = senderTrackBar.Value
                Label_value_UL_WarnDelay.Text = Common.DisTime(senderTrackBar.Value, 1)
        End Select
    End Sub
    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                                                NumericUpDown_ratedVolt.ValueChanged, NumericUpDown_ratedFreq.ValueChanged, _
                                                NumericUpDown_normalDelay.ValueChanged, NumericUpDown_abnormalDelay.ValueChanged, _
                                                NumericUpDown_PT_primary.ValueChanged, NumericUpDown_PT_secondary.ValueChanged, _
                                                NumericUpDown_OL_Warn.ValueChanged, NumericUpDown_OL_WarnReturn.ValueChanged, NumericUpDown_OL_WarnDelay.ValueChanged, _
                                                NumericUpDown_UL_Warn.ValueChanged, NumericUpDown_UL_WarnReturn.ValueChanged, NumericUpDown_UL_WarnDelay.ValueChanged
        ' This is the reverse of TrackBarNum_Scroll: the slider takes the typed value, and its
        ' ValueChanged then refreshes the label.
        Dim senderNumeric As NumericUpDown = sender
        Select Case senderNumeric.Name
            Case NumericUpDown_ratedVolt.Name
                TrackBar_ratedVolt.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_ratedFreq.Name
                ' The frequency box is in hertz and the slider in tenths, so 50.0 becomes 500.
                ' Convert.ToInt32 rounds half to even, so 50.05 gives 500.
                TrackBar_ratedFreq.Value = Convert.ToInt32(senderNumeric.Value * 10)
            Case NumericUpDown_normalDelay.Name
                TrackBar_normalDelay.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_abnormalDelay.Name
                TrackBar_abnormalDelay.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_PT_primary.Name
                TrackBar_PT_primary.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_PT_secondary.Name
                TrackBar_PT_secondary.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_OL_Warn.Name
                TrackBar_OL_Warn.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_OL_WarnReturn.Name
                TrackBar_OL_WarnReturn.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_OL_WarnDelay.Name
                TrackBar_OL_WarnDelay.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_UL_Warn.Name
                TrackBar_UL_Warn.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_UL_WarnReturn.Name
                TrackBar_UL_WarnReturn.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_UL_WarnDelay.Name
                TrackBar_UL_WarnDelay.Value = Convert.ToInt32(senderNumeric.Value)
        End Select
    End Sub

    ''' <summary>
    ''' The PT primary and secondary rows can be edited only while the PT check box is ticked.
    ''' </summary>
    Private Sub CheckBox_PT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_PT.CheckedChanged
        Panel_PT.Enabled = CheckBox_PT.Checked
    End Sub
    Private Sub CheckBox_OL_Warn_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_OL_Warn.CheckedChanged
        Panel_OL_Warn.Enabled = CheckBox_OL_Warn.Checked
    End Sub
    Private Sub CheckBox_UL_Warn_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_UL_Warn.CheckedChanged
        Panel_UL_Warn.Enabled = CheckBox_UL_Warn.Checked
    End Sub
    ''' <summary>
    ''' A DC supply (index 4) has no frequency, so the rated-frequency row is locked, as on Frm_Gens.
    ''' </summary>
    Private Sub ComboBox_mainsType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_mainsType.SelectedIndexChanged
        ' Index 4 disables the rated-frequency row. Any other index, including -1 for no
        ' selection, enables it.
        Panel_ratedFreq.Enabled = (ComboBox_mainsType.SelectedIndex <> 4)
    End Sub
End Class
