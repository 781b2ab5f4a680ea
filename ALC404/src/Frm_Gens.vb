' Settings form that shows one of three pages of generator configuration, chosen by the shared
' Tag_treeview value: general generator options, voltage limits or frequency limits. The two limit
' pages reuse the same checkboxes, trackbars and panels. On load the form fills its combo lists
' according to InitValue(1) and sets captions through Linguister. ReadValue then copies entries of
' the shared IndataConfig array into the controls and builds the readout labels. Later Enabled
' changes either reread the values or call WriteValue, depending on the shared ReadWriteFlag, and
' closing the form always calls WriteValue.
Partial Public Class Frm_Gens
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Enabled change in either direction. ReadWriteFlag, set outside this form,
    ''' decides whether the controls are refreshed from IndataConfig (1) or passed to WriteValue
    ''' (2); any other value does nothing.
    ''' </summary>
    Private Sub Frm_Gens_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
        If (ReadWriteFlag = 1) Then
            ReadValue()
        ElseIf (ReadWriteFlag = 2) Then
            WriteValue()
        End If
    End Sub
    Private Sub Frm_Gens_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing calls WriteValue whatever ReadWriteFlag holds.
        WriteValue()
    End Sub
    Private Sub Frm_Gens_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' Only language values 0 and 1 load list items. For any other InitValue(1) both combo
        ' boxes stay empty, so the SelectedIndex assignments in ReadValue throw and are caught
        ' there.
        If (InitValue(1) = 0) Then
            ComboBox_GensType.Items.AddRange(MainsType_C)
            ComboBox_DCgenset_AC_system.Items.AddRange(AC_System_C)
        ElseIf (InitValue(1) = 1) Then
            ComboBox_GensType.Items.AddRange(MainsType_E)
            ComboBox_DCgenset_AC_system.Items.AddRange(AC_System_E)
        End If
        ' Adds the even pole counts 2, 4 … 64, which is 32 entries in all.
        For i = 2 To 64 Step 2
            ComboBox_poles.Items.Add(i)
        Next
        ' Captions are set before ReadValue, which rewrites only the four limit checkbox captions
        ' on the voltage and frequency pages.
        Linguister()
        ReadValue()
        ' The Checked assignments in ReadValue raise CheckedChanged only when the value actually
        ' changes, so when a stored flag matches the designer default the handlers never run.
        ' These lines sync each panel explicitly.
        Panel_PT.Enabled = CheckBox_PT.Checked
        Panel_OL_Warn.Enabled = CheckBox_OL_Warn.Checked
        Panel_UL_Warn.Enabled = CheckBox_UL_Warn.Checked
        Panel_OL_Shutdown.Enabled = CheckBox_OL_Shutdown.Checked
        Panel_UL_Shutdown.Enabled = CheckBox_UL_Shutdown.Checked
    End Sub
    Private Sub Linguister()
        ' Tag values other than the three pages leave every caption as designed.
        Select Case Tag_treeview
            Case &H102000
                ' On this page, language values 0 and 2 both give Chinese captions and anything
                ' else gives English. The two limit pages below handle only 0 and 1 and leave
                ' captions untouched for other values.
                If (InitValue(1) = 0) Then
                    GroupBox6.Text = "发电机选项"
                    Label_name_GensType.Text = "发电机类型"
                    Label_name_genPoles.Text = "发电机极数"
                    CheckBox_DCgensetCheckACenable.Text = "直流发电机组检测交流使能"
                    Label_name_ratedVolt.Text = "发电额定电压"
                    Label_name_ratedFreq.Text = "发电额定频率"
                    Label_name_loadVolt.Text = "发电带载电压"
                    Label_name_loadFreq.Text = "发电带载频率"
                    Label_name_transientDelay.Text = "发电瞬变延时"
                    CheckBox_PT.Text = "电压互感器"
                    Label_name_PT_primary.Text = "初级电压"
                    Label_name_PT_secondary.Text = "次级电压"
                ElseIf (InitValue(1) = 2) Then
                    GroupBox6.Text = "发电机选项"
                    Label_name_GensType.Text = "发电机类型"
                    Label_name_genPoles.Text = "发电机极数"
                    CheckBox_DCgensetCheckACenable.Text = "直流发电机组检测交流使能"
                    Label_name_ratedVolt.Text = "发电额定电压"
                    Label_name_ratedFreq.Text = "发电额定频率"
                    Label_name_loadVolt.Text = "发电带载电压"
                    Label_name_loadFreq.Text = "发电带载频率"
                    Label_name_transientDelay.Text = "发电瞬变延时"
                    CheckBox_PT.Text = "电压互感器"
                    Label_name_PT_primary.Text = "初级电压"
                    Label_name_PT_secondary.Text = "次级电压"
                Else
                    GroupBox6.Text = "Generator Options"
                    Label_name_GensType.Text = "Generator Type"
                    Label_name_genPoles.Text = "Gen Poles"
                    CheckBox_DCgensetCheckACenable.Text = "DC Genset Check AC Enable"
                    Label_name_ratedVolt.Text = "Rated Voltage"
                    Label_name_ratedFreq.Text = "Rated Frequency"
                    Label_name_loadVolt.Text = "Voltage On Load"
                    Label_name_loadFreq.Text = "Frequency On Load"
                    Label_name_transientDelay.Text = "Gen.transient delay"
                    CheckBox_PT.Text = "Voltage Transform(PT)"
                    Label_name_PT_primary.Text = "PT Primary"
                    Label_name_PT_secondary.Text = "PT Secondary"
                End If
            ' The voltage and frequency pages share the same checkbox and label controls; only
            ' these captions tell them apart.
            Case &H102100
                If (InitValue(1) = 0) Then
                    CheckBox_UL_Shutdown.Text = "欠压停机"
                    CheckBox_UL_Warn.Text = "欠压警告"
                    CheckBox_OL_Warn.Text = "过压警告"
                    CheckBox_OL_Shutdown.Text = "过压停机"
                    Label_name_OL_Shutdown.Text = "阈值"
                    Label_name_OL_ShutdownDelay.Text = "延时值"
                    Label_name_OL_Warn.Text = "阈值"
                    Label_name_OL_WarnDelay.Text = "延时值"
                    Label_name_OL_WarnReturn.Text = "返回值"
                    Label_name_UF_Shutdown.Text = "阈值"
                    Label_name_UL_ShutdownDelay.Text = "延时值"
                    Label_name_UL_Warn.Text = "阈值"
                    Label_name_UL_WarnDelay.Text = "延时值"
                    Label_name_UL_WarnReturn.Text = "返回值"
                ElseIf (InitValue(1) = 1) Then
                    CheckBox_UL_Shutdown.Text = "Under Voltage Shutdown"
                    CheckBox_UL_Warn.Text = "Under Voltage Warn"
                    CheckBox_OL_Warn.Text = "Over Voltage Warn"
                    CheckBox_OL_Shutdown.Text = "Over Voltage Shutdown"
                    Label_name_OL_Shutdown.Text = "SetVal"
                    Label_name_OL_ShutdownDelay.Text = "Delay"
                    Label_name_OL_Warn.Text = "SetVal"
                    Label_name_OL_WarnDelay.Text = "Delay"
                    Label_name_OL_WarnReturn.Text = "Return"
                    Label_name_UF_Shutdown.Text = "SetVal"
                    Label_name_UL_ShutdownDelay.Text = "Delay"
                    Label_name_UL_Warn.Text = "SetVal"
                    Label_name_UL_WarnDelay.Text = "Delay"
                    Label_name_UL_WarnReturn.Text = "Return"
                End If
            Case &H102200
                If (InitValue(1) = 0) Then
                    CheckBox_UL_Shutdown.Text = "欠频停机"
                    CheckBox_UL_Warn.Text = "欠频警告"
                    CheckBox_OL_Warn.Text = "过频警告"
                    CheckBox_OL_Shutdown.Text = "过频停机"
                    Label_name_OL_Shutdown.Text = "阈值"
                    Label_name_OL_ShutdownDelay.Text = "延时值"
                    Label_name_OL_Warn.Text = "阈值"
                    Label_name_OL_WarnDelay.Text = "延时值"
                    Label_name_OL_WarnReturn.Text = "返回值"
                    Label_name_UF_Shutdown.Text = "阈值"
                    Label_name_UL_ShutdownDelay.Text = "延时值"
                    Label_name_UL_Warn.Text = "阈值"
                    Label_name_UL_WarnDelay.Text = "延时值"
                    Label_name_UL_WarnReturn.Text = "返回值"
                ElseIf (InitValue(1) = 1) Then
                    CheckBox_UL_Shutdown.Text = "Under Frequency Shutdown"
                    CheckBox_UL_Warn.Text = "Under Frequency Warn"
                    CheckBox_OL_Warn.Text = "Over Frequency Warn"
                    CheckBox_OL_Shutdown.Text = "Over Frequency Shutdown"
                    Label_name_OL_Shutdown.Text = "SetVal"
                    Label_name_OL_ShutdownDelay.Text = "Delay"
                    Label_name_OL_Warn.Text = "SetVal"
                    Label_name_OL_WarnDelay.Text = "Delay"
                    Label_name_OL_WarnReturn.Text = "Return"
                    Label_name_UF_Shutdown.Text = "SetVal"
                    Label_name_UL_ShutdownDelay.Text = "Delay"
                    Label_name_UL_Warn.Text = "SetVal"
                    Label_name_UL_WarnDelay.Text = "Delay"
                    Label_name_UL_WarnReturn.Text = "Return"
                End If
            Case Else : Exit Sub
        End Select
    End Sub

#Region "控件事件"
    ''' <summary>
    ''' Each of these four handlers gates one panel of threshold, return and delay trackbars on its
    ''' checkbox, and the same pairing serves both limit pages.
    ''' </summary>
    Private Sub CheckBox_OF_Warn_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_OL_Warn.CheckedChanged
        Panel_OL_Warn.Enabled = CheckBox_OL_Warn.Checked
    End Sub
    Private Sub CheckBox_UF_Warn_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_UL_Warn.CheckedChanged
        Panel_UL_Warn.Enabled = CheckBox_UL_Warn.Checked
    End Sub
    Private Sub CheckBox_UF_Shutdown_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_UL_Shutdown.CheckedChanged
        Panel_UL_Shutdown.Enabled = CheckBox_UL_Shutdown.Checked
    End Sub
    Private Sub CheckBox_OF_Shutdown_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_OL_Shutdown.CheckedChanged
        Panel_OL_Shutdown.Enabled = CheckBox_OL_Shutdown.Checked
    End Sub
#End Region

    ''' <summary>
    ''' Copies the current page's slice of IndataConfig into the controls and rebuilds the readout
    ''' labels. Any exception, such as a stored value outside a TrackBar's Minimum..Maximum or a
    ''' SelectedIndex past the list, shows the read error. It then returns before the delay labels
    ''' below are updated, leaving the controls partly filled.
    ''' </summary>
    Private Sub ReadValue()
        Try
            Select Case Tag_treeview
                Case &H102000
                    ' Generator type index. Value 4 is the one that shows the DC-check-AC group
                    ' below and disables the frequency limit panel on the frequency page.
                    ComboBox_GensType.SelectedIndex = IndataConfig(98)
                    CheckBox_DCgensetCheckACenable.Checked = (IndataConfig(99) <> 0)
                    ComboBox_DCgenset_AC_system.SelectedIndex = IndataConfig(106)
                    ' The pole count is matched by text rather than by index, since list position
                    ' i holds pole count 2*(i+1).
                    ComboBox_poles.Text = CStr(IndataConfig(100))
                    TrackBar_ratedVolt.Value = IndataConfig(101)
                    TrackBar_ratedFreq.Value = IndataConfig(102)
                    TrackBar_loadVolt.Value = IndataConfig(103)
                    TrackBar_transientDelay.Value = IndataConfig(104)
                    TrackBar_loadFreq.Value = IndataConfig(105)
                    CheckBox_PT.Checked = (IndataConfig(107) <> 0)
                    TrackBar_PT_primary.Value = IndataConfig(108)
                    TrackBar_PT_secondary.Value = IndataConfig(109)
                    ' The DC-check-AC group is hidden for every type index except 4, and this
                    ' check runs on each reread.
                    If IndataConfig(98) = 4 Then
                        GroupBox_DC_Check_AC.Visible = True
                    Else
                        GroupBox_DC_Check_AC.Visible = False
                    End If
                    Label_value_ratedVolt.Text = TrackBar_ratedVolt.Value & "V"
                    ' Rated frequency is stored in tenths of a hertz, so 500 shows as "50.0Hz".
                    Label_value_ratedFreq.Text = Format((TrackBar_ratedFreq.Value / 10), "0.0") & "Hz"
                    ' Load voltage is a percentage of rated voltage IndataConfig(101): with 400
                    ' and 95, 400*95/100 = 380 gives "95%(380V)". CLng rounds halves to even, so
                    ' 230 at 95% (218.5) shows 218V.
                    Label_value_loadVolt.Text = TrackBar_loadVolt.Value & "%(" & CLng(IndataConfig(101) * TrackBar_loadVolt.Value / 100) & "V)"
                    ' Because rated frequency is in tenths, the product is divided by 1000 rather
                    ' than 100: 500 at 95% gives 47500/1000, shown as "95%(47.5Hz)".
                    Label_value_loadFreq.Text = TrackBar_loadFreq.Value & "%(" & Format((IndataConfig(102) * TrackBar_loadFreq.Value) / 1000, "0.0") & "Hz)"
                    ' Transient delay is also held in tenths, so 35 shows as "3.5".
                    Label_value_transientDelay.Text = Format((TrackBar_transientDelay.Value / 10), "0.0")
                    Label_value_PT_primary.Text = TrackBar_PT_primary.Value & "V"
                    Label_value_PT_secondary.Text = TrackBar_PT_secondary.Value & "V"
                Case &H102100
                    ' The captions are repeated here as in Linguister, so a reread triggered by
                    ' EnabledChanged also refreshes them.
                    If (InitValue(1) = 0) Then
                        CheckBox_UL_Shutdown.Text = "欠压停机"
                        CheckBox_UL_Warn.Text = "欠压警告"
                        CheckBox_OL_Warn.Text = "过压警告"
                        CheckBox_OL_Shutdown.Text = "过压停机"
                    ElseIf (InitValue(1) = 1) Then
                        CheckBox_UL_Shutdown.Text = "Under Voltage Shutdown"
                        CheckBox_UL_Warn.Text = "Under Voltage Warn"
                        CheckBox_OL_Warn.Text = "Over Voltage Warn"
                        CheckBox_OL_Shutdown.Text = "Over Voltage Shutdown"
                    End If
                    ' Voltage limits occupy IndataConfig 110 to 129. Each shutdown group is
                    ' enable, threshold, delay, and each warning group is enable, threshold,
                    ' return, delay.
                    CheckBox_UL_Shutdown.Checked = (IndataConfig(113) <> 0)
                    TrackBar_UL_Shutdown.Value = IndataConfig(114)
                    TrackBar_UL_ShutdownDelay.Value = IndataConfig(115)

                    CheckBox_UL_Warn.Checked = (IndataConfig(126) <> 0)
                    TrackBar_UL_Warn.Value = IndataConfig(127)
                    TrackBar_UL_WarnReturn.Value = IndataConfig(128)
                    TrackBar_UL_WarnDelay.Value = IndataConfig(129)

                    CheckBox_OL_Warn.Checked = (IndataConfig(122) <> 0)
                    TrackBar_OL_Warn.Value = IndataConfig(123)
                    TrackBar_OL_WarnReturn.Value = IndataConfig(124)
                    TrackBar_OL_WarnDelay.Value = IndataConfig(125)

                    CheckBox_OL_Shutdown.Checked = (IndataConfig(110) <> 0)
                    TrackBar_OL_Shutdown.Value = IndataConfig(111)
                    TrackBar_OL_ShutdownDelay.Value = IndataConfig(112)
                    ' Thresholds are percentages of rated voltage IndataConfig(101), for example
                    ' 110 with 400 V shows "110%(440V)", using the same CLng rounding as the load
                    ' voltage.
                    Label_value_UL_Shutdown.Text = TrackBar_UL_Shutdown.Value & "%(" & CLng(IndataConfig(101) * TrackBar_UL_Shutdown.Value / 100) & "V)"
                    Label_value_UL_Warn.Text = TrackBar_UL_Warn.Value & "%(" & CLng(IndataConfig(101) * TrackBar_UL_Warn.Value / 100) & "V)"
                    Label_value_UL_WarnReturn.Text = TrackBar_UL_WarnReturn.Value & "%(" & CLng(IndataConfig(101) * TrackBar_UL_WarnReturn.Value / 100) & "V)"
                    Label_value_OL_Warn.Text = TrackBar_OL_Warn.Value & "%(" & CLng(IndataConfig(101) * TrackBar_OL_Warn.Value / 100) & "V)"
                    Label_value_OL_WarnReturn.Text = TrackBar_OL_WarnReturn.Value & "%(" & CLng(IndataConfig(101) * TrackBar_OL_WarnReturn.Value / 100) & "V)"
                    Label_value_OL_Shutdown.Text = TrackBar_OL_Shutdown.Value & "%(" & CLng(IndataConfig(101) * TrackBar_OL_Shutdown.Value / 100) & "V)"
                Case &H102200
                    If (InitValue(1) = 0) Then
                        CheckBox_UL_Shutdown.Text = "欠频停机"
                        CheckBox_UL_Warn.Text = "欠频警告"
                        CheckBox_OL_Warn.Text = "过频警告"
                        CheckBox_OL_Shutdown.Text = "过频停机"
                    ElseIf (InitValue(1) = 1) Then
                        CheckBox_UL_Shutdown.Text = "Under Frequency Shutdown"
                        CheckBox_UL_Warn.Text = "Under Frequency Warn"
                        CheckBox_OL_Warn.Text = "Over Frequency Warn"
                        CheckBox_OL_Shutdown.Text = "Over Frequency Shutdown"
                    End If
                    ' With generator type 4 the frequency limit panel is disabled, and nothing in
                    ' this form sets it back to enabled.
                    If (IndataConfig(98) = 4) Then
                        Panel_UnderOverLimit_Protect.Enabled = False
                    End If
                    ' Frequency limits use IndataConfig 116 to 137, with the same group layouts as
                    ' the voltage page.
                    CheckBox_UL_Shutdown.Checked = (IndataConfig(119) <> 0)
                    TrackBar_UL_Shutdown.Value = IndataConfig(120)
                    TrackBar_UL_ShutdownDelay.Value = IndataConfig(121)

                    CheckBox_UL_Warn.Checked = (IndataConfig(134) <> 0)
                    TrackBar_UL_Warn.Value = IndataConfig(135)
                    TrackBar_UL_WarnReturn.Value = IndataConfig(136)
                    TrackBar_UL_WarnDelay.Value = IndataConfig(137)

                    CheckBox_OL_Warn.Checked = (IndataConfig(130) <> 0)
                    TrackBar_OL_Warn.Value = IndataConfig(131)
                    TrackBar_OL_WarnReturn.Value = IndataConfig(132)
                    TrackBar_OL_WarnDelay.Value = IndataConfig(133)

                    CheckBox_OL_Shutdown.Checked = (IndataConfig(116) <> 0)
                    TrackBar_OL_Shutdown.Value = IndataConfig(117)
                    TrackBar_OL_ShutdownDelay.Value = IndataConfig(118)
                    ' Percent of rated frequency in tenths: 500 at 90% gives 45000/1000, shown as
                    ' "90%(45.0Hz)".
                    Label_value_UL_Shutdown.Text = TrackBar_UL_Shutdown.Value & "%(" & Format((IndataConfig(102) * TrackBar_UL_Shutdown.Value) / 1000, "0.0") & "Hz)"
                    Label_value_UL_Warn.Text = TrackBar_UL_Warn.Value & "%(" & Format(Val((IndataConfig(102) * TrackBar_UL_Warn.Value) / 1000), "0.0") & "Hz)"
                    Label_value_UL_WarnReturn.Text = TrackBar_UL_WarnReturn.Value & "%(" & Format(Val((IndataConfig(102) * TrackBar_UL_WarnReturn.Value) / 1000), "0.0") & "Hz)"
                    Label_value_OL_Warn.Text = TrackBar_OL_Warn.Value & "%(" & Format(Val((IndataConfig(102) * TrackBar_OL_Warn.Value) / 1000), "0.0") & "Hz)"
                    Label_value_OL_WarnReturn.Text = TrackBar_OL_WarnReturn.Value & "%(" & Format(Val((IndataConfig(102) * TrackBar_OL_WarnReturn.Value) / 1000), "0.0") & "Hz)"
                    Label_value_OL_Shutdown.Text = TrackBar_OL_Shutdown.Value & "%(" & Format(Val((IndataConfig(102) * TrackBar_OL_Shutdown.Value) / 1000), "0.0") & "Hz)"
            End Select
        Catch ex As Exception
            ' The read error message is prefixed with the form's caption.
            MsgBox(Text & "   " & Info(info_Text.读取配置数据错误))
            Return
        End Try


        ' Delay readouts are built for every page, including the general page, whose code never
        ' assigns these trackbars, so they show whatever values the trackbars already hold.
        Label_value_OL_WarnDelay.Text = Common.DisTime(TrackBar_OL_WarnDelay.Value, 1D)
        Label_value_UL_WarnDelay.Text = Common.DisTime(TrackBar_UL_WarnDelay.Value, 1D)
        Label_value_OL_ShutdownDelay.Text = Common.DisTime(TrackBar_OL_ShutdownDelay.Value, 1D)
        Label_value_UL_ShutdownDelay.Text = Common.DisTime(TrackBar_UL_ShutdownDelay.Value, 1D)
    End Sub


End Class
