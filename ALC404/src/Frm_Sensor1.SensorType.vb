' Rebuilds the sensor settings area of Frm_Sensor1 whenever the sensor type selection changes. The
' handler at the end calls Sensor_select only while flagcombobox1 is True. Sensor_select reads
' ComboBox_sensorType, Sensor_Frm_Num and InitValue(1) to refill the curve list and set the shared
' curve_type field. curve_type then drives the rest of the method: the maxima of the six limit
' track bars and up-downs, the display unit list, the unit and range labels, and which panels are
' visible or enabled. The Tag of each combo box holds a selected index across the list rebuild.
Partial Public Class Frm_Sensor1
    Inherits Form

    Private Sub Sensor_select()
        GroupBox1.Enabled = True
        ' Saves the current curve selection before Clear, because Clear resets SelectedIndex to
        ' -1. The saved index is restored at the end of the Select block unless a case overrides
        ' it. For example, if index 2 was selected and the user switches to another temperature
        ' sensor, index 2 is selected again in the new list.
        Me.ComboBox_curveType.Tag = Me.ComboBox_curveType.SelectedIndex
        Me.ComboBox_curveType.Items.Clear()

        ' Every panel is made visible and the box is set to full size at the start of each call.
        ' This undoes any hiding and shrinking left by an earlier Case Else selection.
        Panel_sensorSet.Visible = True
        Panel_unit.Visible = True
        Panel_warnSet.Visible = True

        Me.GroupBox1.Size = New Size(720, 660)

        ' Only form numbers of 3 or less, including zero and negatives, get a curve list. For any
        ' other number the list stays empty and curve_type keeps its previous value.
        Select Case Sensor_Frm_Num
            Case Is <= 3
                ' InitValue(1) chooses between the _C and _E list sets. A value other than 0 or 1
                ' leaves the curve list empty.
                If InitValue(1) = 0 Then
                    ' Celsius 'C

                    Select Case Me.ComboBox_sensorType.SelectedIndex
                        ' Each sensor type index maps to a curve list and a curve_type code: 0 and
                        ' 1 give temperature (1), 2 gives pressure (2), 3 gives percentage (3),
                        ' and any other index gives 0.
                        Case 0
                            ' T1 - Engine Coolant Temperature
                            Me.ComboBox_curveType.Items.AddRange(ParaSet.Temperature_C)
                            curve_type = 1
                        Case 1
                            ' T2 - Engine Inlet Temperature
                            Me.ComboBox_curveType.Items.AddRange(ParaSet.Temperature_C)
                            curve_type = 1
                            ' Forces the fifth entry and overwrites the saved index, so this type
                            ' ignores the previous selection. The list must therefore hold at
                            ' least five items, or setting the index throws.
                            Me.ComboBox_curveType.SelectedIndex = 4
                            Me.ComboBox_curveType.Tag = Me.ComboBox_curveType.SelectedIndex
                        Case 2
                            Me.ComboBox_curveType.Items.AddRange(ParaSet.Pressure_C)
                            curve_type = 2
                        Case 3
                            Me.ComboBox_curveType.Items.AddRange(ParaSet.Percentage_C)
                            curve_type = 3
                            Me.ComboBox_curveType.SelectedIndex = 4
                            Me.ComboBox_curveType.Tag = Me.ComboBox_curveType.SelectedIndex
                        ' Any other sensor type gives curve_type 0 and hides the setting and
                        ' warning panels. The group box collapses to 210 pixels high. The curve
                        ' list is still filled, so a selection can be restored below.
                        Case Else
                            Me.ComboBox_curveType.Items.AddRange(ParaSet.Temperature_C)
                            curve_type = 0

                            Panel_sensorSet.Visible = False
                            Panel_warnSet.Visible = False
                            Me.GroupBox1.Size = New Size(720, 210)
                    End Select
                ElseIf InitValue(1) = 1 Then
                    ' Fahrenheit 'F

                    Select Case Me.ComboBox_sensorType.SelectedIndex
                        Case 0
                            ' T1 - Engine Coolant Temperature
                            Me.ComboBox_curveType.Items.AddRange(ParaSet.Temperature_E)
                            curve_type = 1
                        Case 1
                            ' T2 - Engine Inlet Temperature
                            Me.ComboBox_curveType.Items.AddRange(ParaSet.Temperature_E)
                            curve_type = 1

                            Me.ComboBox_curveType.SelectedIndex = 4
                            Me.ComboBox_curveType.Tag = Me.ComboBox_curveType.SelectedIndex
                        Case 2
                            Me.ComboBox_curveType.Items.AddRange(ParaSet.Pressure_E)
                            curve_type = 2
                        Case 3
                            Me.ComboBox_curveType.Items.AddRange(ParaSet.Percentage_E)
                            curve_type = 3

                            Me.ComboBox_curveType.SelectedIndex = 4
                            Me.ComboBox_curveType.Tag = Me.ComboBox_curveType.SelectedIndex
                        Case Else
                            Me.ComboBox_curveType.Items.AddRange(ParaSet.Temperature_E)
                            curve_type = 0

                            Panel_sensorSet.Visible = False
                            Panel_warnSet.Visible = False
                            Me.GroupBox1.Size = New Size(720, 210)
                    End Select
                End If
        End Select

        Me.ComboBox_sensorType.Tag = Me.ComboBox_sensorType.SelectedIndex
        ' Restores either the saved index or the forced index 4. Tag holds an Object, so the value
        ' is converted back to an integer on assignment. The index must lie within the new list;
        ' -1 clears the selection.
        Me.ComboBox_curveType.SelectedIndex = Me.ComboBox_curveType.Tag

        ' Sensor type 0 keeps both panels visible but disabled, so its limits can be seen but not
        ' edited. Every other index enables them, although Case Else below can disable them again.
        If Me.ComboBox_sensorType.SelectedIndex = 0 Then
            Panel_sensorSet.Enabled = False
            Panel_warnSet.Enabled = False
        ElseIf Me.ComboBox_sensorType.SelectedIndex <> 0 Then
            Panel_sensorSet.Enabled = True
            Panel_warnSet.Enabled = True
        End If

        Select Case curve_type
            Case 1 ' Temperature
                ComboBox_displayUnit.Items.Clear()
                ComboBox_displayUnit.Items.AddRange(ParaSet.UnitT)

                ' Temperature limits use a fixed upper bound of 1000, independent of the sensor
                ' range bar. If a control's current Value is above the new Maximum, the control
                ' pulls Value down to it.
                Me.TrackBar_upperLimitShutdown_setVal.Maximum = 1000
                Me.TrackBar_lowerLimitShutdown_setVal.Maximum = 1000
                Me.TrackBar_upperLimitWarn_setVal.Maximum = 1000
                Me.TrackBar_upperLimitWarnReturn.Maximum = 1000
                Me.TrackBar_lowerLimitWarn_setVal.Maximum = 1000
                Me.TrackBar_lowerLimitWarnReturn.Maximum = 1000

                Me.NumericUpDown_upperLimitShutdown_setVal.Maximum = 1000
                Me.NumericUpDown_lowerLimitShutdown_setVal.Maximum = 1000
                Me.NumericUpDown_upperLimitWarn_setVal.Maximum = 1000
                Me.NumericUpDown_upperLimitWarnReturn.Maximum = 1000
                Me.NumericUpDown_lowerLimitWarn_setVal.Maximum = 1000
                Me.NumericUpDown_lowerLimitWarnReturn.Maximum = 1000

                ' °F = 32 + °C × 1.8, rounded by "0;-0;0". For example, 100°C shows as 212°F and 37°C
                ' (98.6) shows as 99°F.
                Me.Label_value_upperLimitShutdown_setVal.Text = CStr(Me.TrackBar_upperLimitShutdown_setVal.Value) + "°C(" + Format(32 + Me.TrackBar_upperLimitShutdown_setVal.Value * 1.8, "0;-0;0") + "°F)"
                Me.Label_value_upperLimitWarn_setVal.Text = CStr(Me.TrackBar_upperLimitWarn_setVal.Value) + "°C(" + Format(32 + Me.TrackBar_upperLimitWarn_setVal.Value * 1.8, "0;-0;0") + "°F)"
                Me.Label_value_upperLimitWarnReturn.Text = CStr(Me.TrackBar_upperLimitWarnReturn.Value) + "°C(" + Format(32 + Me.TrackBar_upperLimitWarnReturn.Value * 1.8, "0;-0;0") + "°F)"
                Me.Label_value_lowerLimitShutdown_setVal.Text = CStr(Me.TrackBar_lowerLimitShutdown_setVal.Value) + "°C(" + Format(32 + Me.TrackBar_lowerLimitShutdown_setVal.Value * 1.8, "0;-0;0") + "°F)"
                Me.Label_value_lowerLimitWarn_setVal.Text = CStr(Me.TrackBar_lowerLimitWarn_setVal.Value) + "°C(" + Format(32 + Me.TrackBar_lowerLimitWarn_setVal.Value * 1.8, "0;-0;0") + "°F)"
                Me.Label_value_lowerLimitWarnReturn.Text = CStr(Me.TrackBar_lowerLimitWarnReturn.Value) + "°C(" + Format(32 + Me.TrackBar_lowerLimitWarnReturn.Value * 1.8, "0;-0;0") + "°F)"

                ' Each range label is built from the Maximum just assigned, so here it reads
                ' "(0-1000)°C".
                Me.Label_range_upperLimitShutdown_setVal.Text = "(0-" + CStr(Me.TrackBar_upperLimitShutdown_setVal.Maximum) + ")°C"
                Me.Label_range_upperLimitWarn_setVal.Text = "(0-" + CStr(Me.TrackBar_upperLimitWarn_setVal.Maximum) + ")°C"
                Me.Label_range_upperLimitWarnReturn.Text = "(0-" + CStr(Me.TrackBar_upperLimitWarnReturn.Maximum) + ")°C"
                Me.Label_range_lowerLimitShutdown_setVal.Text = "(0-" + CStr(Me.TrackBar_lowerLimitShutdown_setVal.Maximum) + ")°C"
                Me.Label_range_lowerLimitWarn_setVal.Text = "(0-" + CStr(Me.TrackBar_lowerLimitWarn_setVal.Maximum) + ")°C"
                Me.Label_range_lowerLimitWarnReturn.Text = "(0-" + CStr(Me.TrackBar_lowerLimitWarnReturn.Maximum) + ")°C"

                Me.Label_unit_upperLimitShutdown_setVal.Text = "°C"
                Me.Label_unit_lowerLimitShutdown_setVal.Text = "°C"
                Me.Label_unit_upperLimitWarn_setVal.Text = "°C"
                Me.Label_unit_upperLimitWarnReturn.Text = "°C"
                Me.Label_unit_lowerLimitWarn_setVal.Text = "°C"
                Me.Label_unit_lowerLimitWarnReturn.Text = "°C"

                Me.Label_unit_sensorRange.Text = "°C"
                ' The sensor range text is fixed at 6000 and does not read
                ' TrackBar_sensorRange.Maximum. Its panel is hidden for all three curve types.
                Me.Label_range_sensorRange.Text = "(0-6000)°C"

                Panel_sensorSet.Visible = True
                Panel_unit.Visible = True
                Panel_sensorRange.Visible = False
                Panel_warnSet.Visible = True

            Case 2 ' Pressure
                ComboBox_displayUnit.Items.Clear()
                ComboBox_displayUnit.Items.AddRange(ParaSet.UnitP)

                ' Pressure limits are capped by the sensor range bar's current value rather than a
                ' constant. For example, a range of 1000 lets every limit run from 0 to 1000. A
                ' range of 0 pins all limits to 0.
                Me.TrackBar_upperLimitShutdown_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.TrackBar_lowerLimitShutdown_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.TrackBar_upperLimitWarn_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.TrackBar_upperLimitWarnReturn.Maximum = Me.TrackBar_sensorRange.Value
                Me.TrackBar_lowerLimitWarn_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.TrackBar_lowerLimitWarnReturn.Maximum = Me.TrackBar_sensorRange.Value

                Me.NumericUpDown_upperLimitShutdown_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.NumericUpDown_lowerLimitShutdown_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.NumericUpDown_upperLimitWarn_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.NumericUpDown_upperLimitWarnReturn.Maximum = Me.TrackBar_sensorRange.Value
                Me.NumericUpDown_lowerLimitWarn_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.NumericUpDown_lowerLimitWarnReturn.Maximum = Me.TrackBar_sensorRange.Value

                ' KPa
                Me.Label_value_upperLimitShutdown_setVal.Text = CStr(Me.TrackBar_upperLimitShutdown_setVal.Value) + "kPa(" + Format(Me.TrackBar_upperLimitShutdown_setVal.Value * 0.145, "0.00") + "Psi," + Format(Me.TrackBar_upperLimitShutdown_setVal.Value / 100, "0.00") + "Bar)"
                Me.Label_value_upperLimitWarn_setVal.Text = CStr(Me.TrackBar_upperLimitWarn_setVal.Value) + "kPa(" + Format(Me.TrackBar_upperLimitWarn_setVal.Value * 0.145, "0.00") + "Psi," + Format(Me.TrackBar_upperLimitWarn_setVal.Value / 100, "0.00") + "Bar)"
                Me.Label_value_upperLimitWarnReturn.Text = CStr(Me.TrackBar_upperLimitWarnReturn.Value) + "kPa(" + Format(Me.TrackBar_upperLimitWarnReturn.Value * 0.145, "0.00") + "Psi," + Format(Me.TrackBar_upperLimitWarnReturn.Value / 100, "0.00") + "Bar)"
                Me.Label_value_lowerLimitShutdown_setVal.Text = CStr(Me.TrackBar_lowerLimitShutdown_setVal.Value) + "kPa(" + Format(Me.TrackBar_lowerLimitShutdown_setVal.Value * 0.145, "0.00") + "Psi," + Format(Me.TrackBar_lowerLimitShutdown_setVal.Value / 100, "0.00") + "Bar)"
                Me.Label_value_lowerLimitWarn_setVal.Text = CStr(Me.TrackBar_lowerLimitWarn_setVal.Value) + "kPa(" + Format(Me.TrackBar_lowerLimitWarn_setVal.Value * 0.145, "0.00") + "Psi," + Format(Me.TrackBar_lowerLimitWarn_setVal.Value / 100, "0.00") + "Bar)"
                Me.Label_value_lowerLimitWarnReturn.Text = CStr(Me.TrackBar_lowerLimitWarnReturn.Value) + "kPa(" + Format(Me.TrackBar_lowerLimitWarnReturn.Value * 0.145, "0.00") + "Psi," + Format(Me.TrackBar_lowerLimitWarnReturn.Value / 100, "0.00") + "Bar)"

                ' Built after the maxima are set, so the range follows the sensor range value. For
                ' example, a range of 1000 gives "(0-1000)kPa".
                Me.Label_range_upperLimitShutdown_setVal.Text = "(0-" + CStr(Me.TrackBar_upperLimitShutdown_setVal.Maximum) + ")kPa"
                Me.Label_range_upperLimitWarn_setVal.Text = "(0-" + CStr(Me.TrackBar_upperLimitWarn_setVal.Maximum) + ")kPa"
                Me.Label_range_upperLimitWarnReturn.Text = "(0-" + CStr(Me.TrackBar_upperLimitWarnReturn.Maximum) + ")kPa"
                Me.Label_range_lowerLimitShutdown_setVal.Text = "(0-" + CStr(Me.TrackBar_lowerLimitShutdown_setVal.Maximum) + ")kPa"
                Me.Label_range_lowerLimitWarn_setVal.Text = "(0-" + CStr(Me.TrackBar_lowerLimitWarn_setVal.Maximum) + ")kPa"
                Me.Label_range_lowerLimitWarnReturn.Text = "(0-" + CStr(Me.TrackBar_lowerLimitWarnReturn.Maximum) + ")kPa"

                Me.Label_unit_upperLimitShutdown_setVal.Text = "kPa"
                Me.Label_unit_lowerLimitShutdown_setVal.Text = "kPa"
                Me.Label_unit_upperLimitWarn_setVal.Text = "kPa"
                Me.Label_unit_upperLimitWarnReturn.Text = "kPa"
                Me.Label_unit_lowerLimitWarn_setVal.Text = "kPa"
                Me.Label_unit_lowerLimitWarnReturn.Text = "kPa"

                Me.Label_unit_sensorRange.Text = "kPa"
                Me.Label_range_sensorRange.Text = "(0-6000)kPa"
                ' Updates the sensor range value text even though its panel is hidden just below.
                Me.Label_value_sensorRange.Text = CStr(Me.TrackBar_sensorRange.Value) + "kPa"
                Panel_sensorSet.Visible = True
                Panel_unit.Visible = True
                Panel_sensorRange.Visible = False
                Panel_warnSet.Visible = True

            Case 3 ' Percentage
                ComboBox_displayUnit.Items.Clear()
                ComboBox_displayUnit.Items.AddRange(ParaSet.UnitL)

                ' Percentage limits are capped by the sensor range bar, just like pressure. For
                ' example, a range of 100 makes every limit run from 0 to 100.
                Me.TrackBar_upperLimitShutdown_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.TrackBar_lowerLimitShutdown_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.TrackBar_upperLimitWarn_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.TrackBar_upperLimitWarnReturn.Maximum = Me.TrackBar_sensorRange.Value
                Me.TrackBar_lowerLimitWarn_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.TrackBar_lowerLimitWarnReturn.Maximum = Me.TrackBar_sensorRange.Value

                Me.NumericUpDown_upperLimitShutdown_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.NumericUpDown_lowerLimitShutdown_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.NumericUpDown_upperLimitWarn_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.NumericUpDown_upperLimitWarnReturn.Maximum = Me.TrackBar_sensorRange.Value
                Me.NumericUpDown_lowerLimitWarn_setVal.Maximum = Me.TrackBar_sensorRange.Value
                Me.NumericUpDown_lowerLimitWarnReturn.Maximum = Me.TrackBar_sensorRange.Value

                'Percentage
                Me.Label_value_upperLimitShutdown_setVal.Text = CStr(Me.TrackBar_upperLimitShutdown_setVal.Value) + "%"
                Me.Label_value_upperLimitWarn_setVal.Text = CStr(Me.TrackBar_upperLimitWarn_setVal.Value) + "%"
                Me.Label_value_upperLimitWarnReturn.Text = CStr(Me.TrackBar_upperLimitWarnReturn.Value) + "%"
                Me.Label_value_lowerLimitShutdown_setVal.Text = CStr(Me.TrackBar_lowerLimitShutdown_setVal.Value) + "%"
                Me.Label_value_lowerLimitWarn_setVal.Text = CStr(Me.TrackBar_lowerLimitWarn_setVal.Value) + "%"
                Me.Label_value_lowerLimitWarnReturn.Text = CStr(Me.TrackBar_lowerLimitWarnReturn.Value) + "%"

                Me.Label_range_upperLimitShutdown_setVal.Text = "(0-" + CStr(Me.TrackBar_upperLimitShutdown_setVal.Maximum) + ")%"
                Me.Label_range_upperLimitWarn_setVal.Text = "(0-" + CStr(Me.TrackBar_upperLimitWarn_setVal.Maximum) + ")%"
                Me.Label_range_upperLimitWarnReturn.Text = "(0-" + CStr(Me.TrackBar_upperLimitWarnReturn.Maximum) + ")%"
                Me.Label_range_lowerLimitShutdown_setVal.Text = "(0-" + CStr(Me.TrackBar_lowerLimitShutdown_setVal.Maximum) + ")%"
                Me.Label_range_lowerLimitWarn_setVal.Text = "(0-" + CStr(Me.TrackBar_lowerLimitWarn_setVal.Maximum) + ")%"
                Me.Label_range_lowerLimitWarnReturn.Text = "(0-" + CStr(Me.TrackBar_lowerLimitWarnReturn.Maximum) + ")%"

                Me.Label_unit_upperLimitShutdown_setVal.Text = "%"
                Me.Label_unit_lowerLimitShutdown_setVal.Text = "%"
                Me.Label_unit_upperLimitWarn_setVal.Text = "%"
                Me.Label_unit_upperLimitWarnReturn.Text = "%"
                Me.Label_unit_lowerLimitWarn_setVal.Text = "%"
                Me.Label_unit_lowerLimitWarnReturn.Text = "%"

                Me.Label_unit_sensorRange.Text = "%"
                Me.Label_range_sensorRange.Text = "(0-6000)%"

                Me.Label_value_sensorRange.Text = CStr(Me.TrackBar_sensorRange.Value) + "%"
                Panel_sensorSet.Visible = True
                Panel_unit.Visible = True
                Panel_sensorRange.Visible = False
                Panel_warnSet.Visible = True

            ' Reached for curve_type 0 or any other code. Only the two panels are disabled here.
            ' The maxima, labels and display unit list stay as an earlier call left them.
            Case Else
                ' Other
                Panel_sensorSet.Enabled = False
                Panel_warnSet.Enabled = False
        End Select

        ' Always selects the first display unit. The list must hold at least one item: each of the
        ' three cases above fills it, but Case Else relies on an earlier call having filled it.
        ComboBox_displayUnit.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Rebuilds the settings for the newly chosen sensor type.
    ''' </summary>
    Private Sub ComboBox_sensorType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_sensorType.SelectedIndexChanged

        ' The settings are rebuilt only while flagcombobox1 is True. While it is False, any index
        ' change, including one made from code, leaves the panels, lists and curve_type as they
        ' are.
        If flagcombobox1 = False Then
            Exit Sub
        End If
        Call Sensor_select()

    End Sub
End Class
