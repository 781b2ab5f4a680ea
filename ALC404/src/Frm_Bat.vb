' Edits the starting-battery settings kept in the shared IndataConfig array (slots 35 to 53 and
' 55, never 54) through pairs of TrackBar and NumericUpDown controls. On load, the work-mode list
' and captions are chosen by InitValue(1), and ReadValue copies the array into the track bars and
' check boxes. Each track bar change updates its up-down and its display label, and each up-down
' change pushes back into its track bar, so the track bar is the value that gets stored.
' WriteValue copies the controls back when the form closes or when a write is requested through
' ReadWriteFlag. Both directions act only while Bat_Frm_Num is 1.
Option Explicit On

Public Class Frm_Bat

  ''' <summary>
  ''' ReadWriteFlag works as a one-shot request set outside this form: 1 reloads the controls from
  ''' IndataConfig and 2 stores the controls into it. Any other value only clears the flag.
  ''' </summary>
  Private Sub Frm_Volt_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
    If ReadWriteFlag = 1 Then
      ReadValue()
    ElseIf ReadWriteFlag = 2 Then

      WriteValue()
    End If

    ' Clearing the flag means a later Enabled change with no new request neither reloads nor
    ' overwrites anything.
    ReadWriteFlag = 0
  End Sub

  ''' <summary>
  ''' Closing always writes back, whatever ReadWriteFlag holds, so edits made on the form reach
  ''' IndataConfig even without a write request.
  ''' </summary>
  Private Sub Frm_Volt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    WriteValue()
  End Sub

  ''' <summary>
  ''' The combo box items must exist before ReadValue runs. ReadValue sets SelectedIndex from slot
  ''' 48, and an index past the item count throws, which makes ReadValue skip every assignment after
  ''' it.
  ''' </summary>
  Private Sub Frm_Volt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Only 0 selects the UBattery_Start_C list. Every other InitValue(1) value gets
    ' UBattery_Start_E.
    If InitValue(1) = 0 Then
      ComboBox_BatU_Start_workMode.Items.AddRange(ParaSet.UBattery_Start_C)
    Else
      ComboBox_BatU_Start_workMode.Items.AddRange(ParaSet.UBattery_Start_E)
    End If
    Linguister()
    ReadValue()

  End Sub

  ''' <summary>
  ''' Sets captions and a few control bounds for the language picked by InitValue(1). Both 0 and 2
  ''' get the Chinese texts and layout; any other value gets English.
  ''' </summary>
  Private Sub Linguister()
    If InitValue(1) = 0 Then
      GroupBox_battery.Text = "起动电池"
      Label_name_RatedBatVolt.Text = "额定电压"
      CheckBox_ChargeFailure.Text = "充电失败警告"
      Label_name_ChargeFailure.Text = "阈值"
      Label_name_ChargeFailureReturn.Text = "返回值"
      Label_name_ChargeFailureDelay.Text = "延时值"
      CheckBox_UV_BatVolt.Text = "电池欠压警告"
      Label_name_UV_BatVolt.Text = "阈值"
      Label_name_UV_BatVoltReturn.Text = "返回值"
      Label_name_UV_BatVoltDelay.Text = "延时值"
      CheckBox_OV_BatVolt.Text = "电池过压警告"
      Label_name_OV_BatVolt.Text = "阈值"
      Label_name_OV_BatVoltReturn.Text = "返回值"
      Label_name_OV_BatVoltDelay.Text = "延时值"
      GroupBox_BatU_Start.Text = "起动电池欠压开机设置"
      Label_name_BatU_Start_maxTime.Text = "最长开机时间"
      Label_name_BatU_Start.Text = "欠压开机阈值"
      Label_name_BatU_Start_stop.Text = "电池充满阈值"
      Label_name_BatU_Start_smallCurrentCharge.Text = "充满后返回延时"
      CheckBox_BatU_Start_load.Text = "欠压开机带载"
      Label_name_BatU_Start_workMode.Text = "工作模式选择"
      Label_name_BatU_Start_delay.Text = "欠压开机延时"

      ' The Chinese layout keeps the delay caption at 16 pixels high and Panel17 at 25, so the
      ' panel ends at y 140 and the load check box starts just below it at 146.
      Label_name_BatU_Start_delay.SetBounds(5, 5, 124, 16)
      Panel17.SetBounds(12, 115, 651, 25)
      CheckBox_BatU_Start_load.SetBounds(20, 146, 83, 20)

    ElseIf InitValue(1) = 2 Then
      GroupBox_battery.Text = "起动电池"
      Label_name_RatedBatVolt.Text = "额定电压"
      CheckBox_ChargeFailure.Text = "充电失败警告"
      Label_name_ChargeFailure.Text = "阈值"
      Label_name_ChargeFailureReturn.Text = "返回值"
      Label_name_ChargeFailureDelay.Text = "延时值"
      CheckBox_UV_BatVolt.Text = "电池欠压警告"
      Label_name_UV_BatVolt.Text = "阈值"
      Label_name_UV_BatVoltReturn.Text = "返回值"
      Label_name_UV_BatVoltDelay.Text = "延时值"
      CheckBox_OV_BatVolt.Text = "电池过压警告"
      Label_name_OV_BatVolt.Text = "阈值"
      Label_name_OV_BatVoltReturn.Text = "返回值"
      Label_name_OV_BatVoltDelay.Text = "延时值"
      GroupBox_BatU_Start.Text = "起动电池欠压开机设置"
      Label_name_BatU_Start_maxTime.Text = "最长开机时间"
      Label_name_BatU_Start.Text = "欠压开机阈值"
      Label_name_BatU_Start_stop.Text = "电池充满阈值"
      Label_name_BatU_Start_smallCurrentCharge.Text = "充满后返回延时"
      CheckBox_BatU_Start_load.Text = "欠压开机带载"
      Label_name_BatU_Start_workMode.Text = "工作模式选择"
      Label_name_BatU_Start_delay.Text = "欠压开机延时"

      Label_name_BatU_Start_delay.SetBounds(5, 5, 124, 16)
      Panel17.SetBounds(12, 115, 651, 25)
      CheckBox_BatU_Start_load.SetBounds(20, 146, 83, 20)

    Else
      GroupBox_battery.Text = "Starting Battery"
      Label_name_RatedBatVolt.Text = "Rated Voltage"
      CheckBox_ChargeFailure.Text = "Charge Alternator Failure"
      Label_name_ChargeFailure.Text = "Set Value"
      Label_name_ChargeFailureReturn.Text = "Return"
      Label_name_ChargeFailureDelay.Text = "Delay"
      CheckBox_UV_BatVolt.Text = "Under Voltage Warn"
      Label_name_UV_BatVolt.Text = "Set Value"
      Label_name_UV_BatVoltReturn.Text = "Return"
      Label_name_UV_BatVoltDelay.Text = "Delay"
      CheckBox_OV_BatVolt.Text = "Over Voltage Warn"
      Label_name_OV_BatVolt.Text = "Set Value"
      Label_name_OV_BatVoltReturn.Text = "Return"
      Label_name_OV_BatVoltDelay.Text = "Delay"
      GroupBox_BatU_Start.Text = "Under Starting Battery Voltage Start Set"
      Label_name_BatU_Start_maxTime.Text = "Max Run Time"
      Label_name_BatU_Start.Text = "Start Value"
      Label_name_BatU_Start_stop.Text = "Full Charge Value"
      Label_name_BatU_Start_smallCurrentCharge.Text = "Full Charge Delay"
      CheckBox_BatU_Start_load.Text = "Under Battery Voltage Start On Load"
      Label_name_BatU_Start_workMode.Text = "Work Mode Select"
      Label_name_BatU_Start_delay.Text = "Under Battery Volt. Start Delay"

      ' The English caption gets 38 pixels of height and Panel17 grows to 40, moving the panel's
      ' bottom edge from 140 to 155. The load check box is moved down 10 pixels, to 156, so it
      ' still starts below the panel.
      Label_name_BatU_Start_delay.SetBounds(5, 1, 128, 38)
      Panel17.SetBounds(12, 115, 651, 40)
      CheckBox_BatU_Start_load.SetBounds(20, 156, 83, 20)
    End If
  End Sub

  ''' <summary>
  ''' Each assignment to TrackBar.Value, Checked or SelectedIndex raises that control's change event
  ''' when the value differs. That is how the up-downs, labels and panel states follow the loaded
  ''' data. A stored value outside a track bar's Minimum to Maximum throws, leaving earlier controls
  ''' updated and later ones unchanged.
  ''' </summary>
  Private Sub ReadValue()
    Try
      If Bat_Frm_Num = 1 Then
        ' Rated voltage is loaded first. Its ValueChanged refreshes every percentage label while
        ' the other track bars still hold their old values. Each of those labels is refreshed
        ' again with the new rated voltage when its own track bar is set below.
        TrackBar_RatedBatVolt.Value = IndataConfig(35)
        ' Any non-zero stored value counts as checked.
        CheckBox_ChargeFailure.Checked = (IndataConfig(36) <> 0)
        TrackBar_ChargeFailure.Value = IndataConfig(37)
        TrackBar_ChargeFailureReturn.Value = IndataConfig(38)
        TrackBar_ChargeFailureDelay.Value = IndataConfig(39)
        CheckBox_UV_BatVolt.Checked = (IndataConfig(40) <> 0)
        TrackBar_UV_BatVolt.Value = IndataConfig(41)
        TrackBar_UV_BatVoltReturn.Value = IndataConfig(42)
        TrackBar_UV_BatVoltDelay.Value = IndataConfig(43)
        CheckBox_OV_BatVolt.Checked = (IndataConfig(44) <> 0)
        TrackBar_OV_BatVolt.Value = IndataConfig(45)
        TrackBar_OV_BatVoltReturn.Value = IndataConfig(46)
        TrackBar_OV_BatVoltDelay.Value = IndataConfig(47)
        ' Setting the index raises SelectedIndexChanged, which sets the panel enable states for
        ' the loaded work mode.
        ComboBox_BatU_Start_workMode.SelectedIndex = IndataConfig(48)
        TrackBar_BatU_Start_maxTime.Value = IndataConfig(49)
        TrackBar_BatU_Start_smallCurrentCharge.Value = IndataConfig(52)
        TrackBar_BatU_Start.Value = IndataConfig(50)
        TrackBar_BatU_Start_stop.Value = IndataConfig(51)
        ' The start delay lives in slot 55; slot 54 is neither read nor written by this form.
        TrackBar_BatU_Start_delay.Value = IndataConfig(55)
        CheckBox_BatU_Start_load.Checked = (IndataConfig(53) <> 0)
      End If
    Catch ex As Exception
      ' The message joins the form's caption and a text from Common.Info, so the user can tell
      ' which settings page failed to load.
      MsgBox(Text & "   " & Common.Info(ParaSet.info_Text.读取配置数据错误))
    End Try
  End Sub

  ''' <summary>
  ''' Public so other code can force the controls into IndataConfig. It writes the same slots
  ''' ReadValue reads, so a read followed by a write leaves the array unchanged, except that a
  ''' non-zero check box flag comes back as exactly 1.
  ''' </summary>
  Public Sub WriteValue()
    Try
      If Bat_Frm_Num = 1 Then
        IndataConfig(35) = CUShort(TrackBar_RatedBatVolt.Value)
        ' IIf returns an Object holding 1 or 0, and CUShort unboxes it to the stored flag.
        IndataConfig(36) = CUShort(IIf(CheckBox_ChargeFailure.Checked, 1, 0))
        IndataConfig(37) = CUShort(TrackBar_ChargeFailure.Value)
        IndataConfig(38) = CUShort(TrackBar_ChargeFailureReturn.Value)
        IndataConfig(39) = CUShort(TrackBar_ChargeFailureDelay.Value)
        ' The over-voltage slots are written before the under-voltage ones. Each slot is
        ' independent, so the order has no effect on the result.
        IndataConfig(44) = CUShort(IIf(CheckBox_OV_BatVolt.Checked, 1, 0))
        IndataConfig(45) = CUShort(TrackBar_OV_BatVolt.Value)
        IndataConfig(46) = CUShort(TrackBar_OV_BatVoltReturn.Value)
        IndataConfig(47) = CUShort(TrackBar_OV_BatVoltDelay.Value)
        IndataConfig(40) = CUShort(IIf(CheckBox_UV_BatVolt.Checked, 1, 0))
        IndataConfig(41) = CUShort(TrackBar_UV_BatVolt.Value)
        IndataConfig(42) = CUShort(TrackBar_UV_BatVoltReturn.Value)
        IndataConfig(43) = CUShort(TrackBar_UV_BatVoltDelay.Value)
        ' With nothing selected, SelectedIndex is -1 and CUShort throws OverflowException. The
        ' catch then shows the full exception, and slots 49 to 53 and 55 keep their previous
        ' contents.
        IndataConfig(48) = CUShort(ComboBox_BatU_Start_workMode.SelectedIndex)
        IndataConfig(49) = CUShort(TrackBar_BatU_Start_maxTime.Value)
        IndataConfig(52) = CUShort(TrackBar_BatU_Start_smallCurrentCharge.Value)
        IndataConfig(50) = CUShort(TrackBar_BatU_Start.Value)
        IndataConfig(51) = CUShort(TrackBar_BatU_Start_stop.Value)
        IndataConfig(55) = CUShort(TrackBar_BatU_Start_delay.Value)
        IndataConfig(53) = CUShort(IIf(CheckBox_BatU_Start_load.Checked, 1, 0))

      End If
    Catch ex As Exception
      ' Unlike ReadValue, the whole exception text is shown, and slots written before the failure
      ' keep their new values.
      MsgBox(ex.ToString)
    End Try
  End Sub

  ''' <summary>
  ''' All fifteen up-downs share this handler, which finds the matching track bar by comparing the
  ''' sender's Name. Rated voltage and maximum run time are shown in the up-down at one tenth of the
  ''' track bar's units, so their values are multiplied by 10 here.
  ''' </summary>
  Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles NumericUpDown_RatedBatVolt.ValueChanged _
      , NumericUpDown_ChargeFailure.ValueChanged _
      , NumericUpDown_ChargeFailureReturn.ValueChanged _
      , NumericUpDown_ChargeFailureDelay.ValueChanged _
      , NumericUpDown_UV_BatVolt.ValueChanged _
      , NumericUpDown_UV_BatVoltDelay.ValueChanged _
      , NumericUpDown_UV_BatVoltReturn.ValueChanged _
      , NumericUpDown_OV_BatVolt.ValueChanged _
      , NumericUpDown_OV_BatVoltDelay.ValueChanged _
      , NumericUpDown_OV_BatVoltReturn.ValueChanged _
      , NumericUpDown_BatU_Start_maxTime.ValueChanged _
      , NumericUpDown_BatU_Start_smallCurrentCharge.ValueChanged _
      , NumericUpDown_BatU_Start.ValueChanged _
      , NumericUpDown_BatU_Start_stop.ValueChanged _
      , NumericUpDown_BatU_Start_delay.ValueChanged

    Dim MultNumericUpDown As NumericUpDown
    Dim txt As String ' Variable to use with String function.

    ' DirectCast requires the sender to be a NumericUpDown, which holds because only up-down
    ' events are listed in Handles.
    MultNumericUpDown = DirectCast(sender, NumericUpDown)
    txt = MultNumericUpDown.Name

    ' Use Select Case function to determine which control
    ' is being used.
    Select Case txt
      Case NumericUpDown_RatedBatVolt.Name
        ' Example: an up-down value of 24.0 sets the track bar to 240. Convert.ToInt32 on a
        ' Decimal rounds halves to the even neighbour, so 24.05 becomes 240.
        TrackBar_RatedBatVolt.Value = Convert.ToInt32(NumericUpDown_RatedBatVolt.Value * 10)
      Case NumericUpDown_ChargeFailure.Name
        ' The track bar's ValueChanged sets this up-down back to the same value. Both controls
        ' raise ValueChanged only on an actual change, so the exchange stops after one round trip.
        TrackBar_ChargeFailure.Value = Convert.ToInt32(NumericUpDown_ChargeFailure.Value)
      Case NumericUpDown_ChargeFailureReturn.Name
        TrackBar_ChargeFailureReturn.Value = Convert.ToInt32(NumericUpDown_ChargeFailureReturn.Value)
      Case NumericUpDown_ChargeFailureDelay.Name
        TrackBar_ChargeFailureDelay.Value = Convert.ToInt32(NumericUpDown_ChargeFailureDelay.Value)
      Case NumericUpDown_UV_BatVolt.Name
        TrackBar_UV_BatVolt.Value = Convert.ToInt32(NumericUpDown_UV_BatVolt.Value)
      Case NumericUpDown_UV_BatVoltReturn.Name
        TrackBar_UV_BatVoltReturn.Value = Convert.ToInt32(NumericUpDown_UV_BatVoltReturn.Value)
      Case NumericUpDown_UV_BatVoltDelay.Name
        TrackBar_UV_BatVoltDelay.Value = Convert.ToInt32(NumericUpDown_UV_BatVoltDelay.Value)
      Case NumericUpDown_OV_BatVolt.Name
        TrackBar_OV_BatVolt.Value = Convert.ToInt32(NumericUpDown_OV_BatVolt.Value)
      Case NumericUpDown_OV_BatVoltReturn.Name
        TrackBar_OV_BatVoltReturn.Value = Convert.ToInt32(NumericUpDown_OV_BatVoltReturn.Value)
      Case NumericUpDown_OV_BatVoltDelay.Name
        TrackBar_OV_BatVoltDelay.Value = Convert.ToInt32(NumericUpDown_OV_BatVoltDelay.Value)
      Case NumericUpDown_BatU_Start_maxTime.Name
        TrackBar_BatU_Start_maxTime.Value = Convert.ToInt32(NumericUpDown_BatU_Start_maxTime.Value * 10)
      Case NumericUpDown_BatU_Start_smallCurrentCharge.Name
        TrackBar_BatU_Start_smallCurrentCharge.Value = Convert.ToInt32(NumericUpDown_BatU_Start_smallCurrentCharge.Value)
      Case NumericUpDown_BatU_Start.Name
        TrackBar_BatU_Start.Value = Convert.ToInt32(NumericUpDown_BatU_Start.Value)
      Case NumericUpDown_BatU_Start_stop.Name
        TrackBar_BatU_Start_stop.Value = Convert.ToInt32(NumericUpDown_BatU_Start_stop.Value)
      Case NumericUpDown_BatU_Start_delay.Name
        TrackBar_BatU_Start_delay.Value = Convert.ToInt32(NumericUpDown_BatU_Start_delay.Value)
    End Select
  End Sub

  ''' <summary>
  ''' Shared ValueChanged handler for all fifteen track bars. It mirrors the value into the matching
  ''' up-down and rewrites the display label. Percentage labels show the volts as rated voltage in
  ''' tenths times percent divided by 1000.
  ''' </summary>
  Private Sub TrackBarNum_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles TrackBar_RatedBatVolt.ValueChanged _
      , TrackBar_ChargeFailure.ValueChanged _
      , TrackBar_ChargeFailureReturn.ValueChanged _
      , TrackBar_ChargeFailureDelay.ValueChanged _
      , TrackBar_UV_BatVolt.ValueChanged _
      , TrackBar_UV_BatVoltDelay.ValueChanged _
      , TrackBar_UV_BatVoltReturn.ValueChanged _
      , TrackBar_OV_BatVolt.ValueChanged _
      , TrackBar_OV_BatVoltDelay.ValueChanged _
      , TrackBar_OV_BatVoltReturn.ValueChanged _
      , TrackBar_BatU_Start_maxTime.ValueChanged _
      , TrackBar_BatU_Start_smallCurrentCharge.ValueChanged _
      , TrackBar_BatU_Start.ValueChanged _
      , TrackBar_BatU_Start_stop.ValueChanged _
      , TrackBar_BatU_Start_delay.ValueChanged

    Dim TrackBars As TrackBar ' Variable to store Active TrackBar.
    Dim txt As String ' Variable to use with String function.

    ' Set TrackBar that was active to current control.
    TrackBars = DirectCast(sender, TrackBar)
    txt = TrackBars.Name
    ' Use Select Case function to determine which control
    ' is being used.
    Select Case txt
      ' Every percentage threshold depends on the rated voltage, so this case refreshes all eight
      ' percentage labels. The other cases refresh only their own label.
      Case TrackBar_RatedBatVolt.Name
        ' The track bar holds tenths of a volt: 240 shows as 24 in the up-down and as "24V" in the
        ' label.
        NumericUpDown_RatedBatVolt.Value = Val(TrackBar_RatedBatVolt.Value / 10)
        Label_value_RatedBatVolt.Text = CStr(Val(TrackBar_RatedBatVolt.Value / 10)) & "V"
        ' Example: rated 240 and a threshold of 80 give 240 * 80 / 1000 = 19.2, shown as
        ' "80%(19.2V)".
        Label_value_ChargeFailure.Text = CStr(TrackBar_ChargeFailure.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_ChargeFailure.Value / 1000, "0.0") & "V)"
        Label_value_ChargeFailureReturn.Text = CStr(TrackBar_ChargeFailureReturn.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_ChargeFailureReturn.Value / 1000, "0.0") & "V)"
        Label_value_UV_BatVolt.Text = CStr(TrackBar_UV_BatVolt.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_UV_BatVolt.Value / 1000, "0.0") & "V)"
        Label_value_UV_BatVoltReturn.Text = CStr(TrackBar_UV_BatVoltReturn.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_UV_BatVoltReturn.Value / 1000, "0.0") & "V)"
        Label_value_OV_BatVolt.Text = CStr(TrackBar_OV_BatVolt.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_OV_BatVolt.Value / 1000, "0.0") & "V)"
        Label_value_OV_BatVoltReturn.Text = CStr(TrackBar_OV_BatVoltReturn.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_OV_BatVoltReturn.Value / 1000, "0.0") & "V)"
        Label_value_BatU_Start.Text = CStr(TrackBar_BatU_Start.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_BatU_Start.Value / 1000, "0.0") & "V)"
        Label_value_BatU_Start_stop.Text = CStr(TrackBar_BatU_Start_stop.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_BatU_Start_stop.Value / 1000, "0.0") & "V)"
      Case TrackBar_ChargeFailure.Name
        NumericUpDown_ChargeFailure.Value = TrackBar_ChargeFailure.Value
        Label_value_ChargeFailure.Text = CStr(TrackBar_ChargeFailure.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_ChargeFailure.Value / 1000, "0.0") & "V)"
      Case TrackBar_ChargeFailureReturn.Name
        NumericUpDown_ChargeFailureReturn.Value = TrackBar_ChargeFailureReturn.Value
        Label_value_ChargeFailureReturn.Text = CStr(TrackBar_ChargeFailureReturn.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_ChargeFailureReturn.Value / 1000, "0.0") & "V)"
      Case TrackBar_ChargeFailureDelay.Name
        NumericUpDown_ChargeFailureDelay.Value = TrackBar_ChargeFailureDelay.Value
        ' Delay track bar values are passed to Common.DisTime unscaled. The maximum run time and
        ' the full-charge delay cases below scale their values before passing them.
        Label_value_ChargeFailureDelay.Text = Common.DisTime(CUInt(TrackBar_ChargeFailureDelay.Value), 1)
      Case TrackBar_UV_BatVolt.Name
        NumericUpDown_UV_BatVolt.Value = TrackBar_UV_BatVolt.Value
        Label_value_UV_BatVolt.Text = CStr(TrackBar_UV_BatVolt.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_UV_BatVolt.Value / 1000, "0.0") & "V)"
      Case TrackBar_UV_BatVoltReturn.Name
        NumericUpDown_UV_BatVoltReturn.Value = TrackBar_UV_BatVoltReturn.Value
        Label_value_UV_BatVoltReturn.Text = CStr(TrackBar_UV_BatVoltReturn.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_UV_BatVoltReturn.Value / 1000, "0.0") & "V)"
      Case TrackBar_UV_BatVoltDelay.Name
        NumericUpDown_UV_BatVoltDelay.Value = TrackBar_UV_BatVoltDelay.Value
        Label_value_UV_BatVoltDelay.Text = Common.DisTime(CUInt(TrackBar_UV_BatVoltDelay.Value), 1)
      Case TrackBar_OV_BatVolt.Name
        NumericUpDown_OV_BatVolt.Value = TrackBar_OV_BatVolt.Value
        Label_value_OV_BatVolt.Text = CStr(TrackBar_OV_BatVolt.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_OV_BatVolt.Value / 1000, "0.0") & "V)"
      Case TrackBar_OV_BatVoltReturn.Name
        NumericUpDown_OV_BatVoltReturn.Value = TrackBar_OV_BatVoltReturn.Value
        Label_value_OV_BatVoltReturn.Text = CStr(TrackBar_OV_BatVoltReturn.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_OV_BatVoltReturn.Value / 1000, "0.0") & "V)"
      Case TrackBar_OV_BatVoltDelay.Name
        NumericUpDown_OV_BatVoltDelay.Value = TrackBar_OV_BatVoltDelay.Value
        Label_value_OV_BatVoltDelay.Text = Common.DisTime(CUInt(TrackBar_OV_BatVoltDelay.Value), 1)
      Case TrackBar_BatU_Start_maxTime.Name
        ' Example: a track value of 15 shows 1.5 in the up-down and passes 15 * 6 * 60 = 5400 to
        ' DisTime. So each up-down unit of 1 corresponds to 3600 DisTime units.
        NumericUpDown_BatU_Start_maxTime.Value = Val(TrackBar_BatU_Start_maxTime.Value / 10)
        Label_value_BatU_Start_maxTime.Text = Common.DisTime(CUInt((TrackBar_BatU_Start_maxTime.Value * 6) * 60), 1)
      Case TrackBar_BatU_Start.Name
        NumericUpDown_BatU_Start.Value = TrackBar_BatU_Start.Value
        Label_value_BatU_Start.Text = CStr(TrackBar_BatU_Start.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_BatU_Start.Value / 1000, "0.0") & "V)"
      Case TrackBar_BatU_Start_stop.Name
        NumericUpDown_BatU_Start_stop.Value = TrackBar_BatU_Start_stop.Value
        Label_value_BatU_Start_stop.Text = CStr(TrackBar_BatU_Start_stop.Value) & "%(" & Format(Val(TrackBar_RatedBatVolt.Value) * TrackBar_BatU_Start_stop.Value / 1000, "0.0") & "V)"
      Case TrackBar_BatU_Start_delay.Name
        NumericUpDown_BatU_Start_delay.Value = TrackBar_BatU_Start_delay.Value
        Label_value_BatU_Start_delay.Text = Common.DisTime(CUInt(TrackBar_BatU_Start_delay.Value), 1)
      Case TrackBar_BatU_Start_smallCurrentCharge.Name
        NumericUpDown_BatU_Start_smallCurrentCharge.Value = TrackBar_BatU_Start_smallCurrentCharge.Value
        ' Example: a track value of 5 shows 5 in the up-down and passes 300 to DisTime.
        Label_value_BatU_Start_smallCurrentCharge.Text = Common.DisTime(CUInt(TrackBar_BatU_Start_smallCurrentCharge.Value * 60), 1)
    End Select
  End Sub

  ''' <summary>
  ''' Each warning check box enables or disables the three panels tied to it. Disabled controls keep
  ''' their values, and WriteValue still stores them, so switching a warning off loses none of its
  ''' settings.
  ''' </summary>
  Private Sub ChargeFailure_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles CheckBox_ChargeFailure.CheckedChanged
    Panel13.Enabled = CheckBox_ChargeFailure.Checked
    Panel15.Enabled = CheckBox_ChargeFailure.Checked
    Panel16.Enabled = CheckBox_ChargeFailure.Checked

  End Sub

  Private Sub BatVolt_UV_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles CheckBox_UV_BatVolt.CheckedChanged
    Panel9.Enabled = CheckBox_UV_BatVolt.Checked
    Panel8.Enabled = CheckBox_UV_BatVolt.Checked
    Panel5.Enabled = CheckBox_UV_BatVolt.Checked

  End Sub

  Private Sub BatVolt_OV_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles CheckBox_OV_BatVolt.CheckedChanged
    Panel7.Enabled = CheckBox_OV_BatVolt.Checked
    Panel6.Enabled = CheckBox_OV_BatVolt.Checked
    Panel1.Enabled = CheckBox_OV_BatVolt.Checked

  End Sub

  ''' <summary>
  ''' Index 0 disables only Panel10. The other panels and the load check box keep whatever state
  ''' they already had, so after a non-zero selection they stay enabled. Any other index, including
  ''' -1 when nothing is selected, enables all six.
  ''' </summary>
  Private Sub BatU_Start_workMode_ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles ComboBox_BatU_Start_workMode.SelectedIndexChanged

    If ComboBox_BatU_Start_workMode.SelectedIndex = 0 Then
      Panel10.Enabled = False
    Else
      Panel11.Enabled = True
      Panel12.Enabled = True
      Panel14.Enabled = True
      Panel4.Enabled = True
      CheckBox_BatU_Start_load.Enabled = True
      Panel10.Enabled = True
    End If
  End Sub

End Class
