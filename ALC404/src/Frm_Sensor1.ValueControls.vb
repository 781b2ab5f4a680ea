' Keeps each sensor setting's track bar, numeric up-down and value label in step on the sensor
' form, and enables or disables the form's panels from the selected curve type. Moving a track bar
' copies its value into the paired up-down and formats the label. Changing an up-down copies its
' value back into the track bar, which runs the track bar handler again, so both paths end in the
' same label update. Changing the sensor range caps all six limit and return controls before their
' labels are rebuilt. The sensor name box shows a grey prompt when it is left empty, and is
' refiltered through Common.Str_sd after key and mouse releases.
Partial Public Class Frm_Sensor1
    Inherits System.Windows.Forms.Form

#Region "瓦数字选择bar,numericupdown值的改变"
    Private Sub TrackBarNum_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar_warnSpeed.ValueChanged, _
        TrackBar_upperLimitWarnReturn.ValueChanged, TrackBar_upperLimitWarnDelay.ValueChanged, TrackBar_upperLimitWarn_setVal.ValueChanged, _
        TrackBar_upperLimitShutdownDelay.ValueChanged, TrackBar_upperLimitShutdown_setVal.ValueChanged, TrackBar_sensorRange.ValueChanged, _
        TrackBar_lowerLimitWarnReturn.ValueChanged, TrackBar_lowerLimitWarnDelay.ValueChanged, TrackBar_lowerLimitWarn_setVal.ValueChanged, _
        TrackBar_lowerLimitShutdownDelay.ValueChanged, TrackBar_lowerLimitShutdown_setVal.ValueChanged

        ' The implicit cast holds because only TrackBars are wired to this handler. The branch is
        ' chosen by comparing Name, so each control must keep a unique Name.
        Dim t As TrackBar = sender

        If t.Name = TrackBar_warnSpeed.Name Then
            ' The label shows the percentage plus the speed it means, taking IndataConfig(23) as
            ' 100%. For example, "1500" at 80 gives 1500*80/100 = 1200, shown as "80%(1200r/min)".
            ' Val turns a non-numeric entry into 0, and Format "0" rounds to a whole number.
            Label_value_warnSpeed.Text = TrackBar_warnSpeed.Value & "%(" & Format((Val(IndataConfig(23)) * TrackBar_warnSpeed.Value) / 100, "0") & "r/min)"
            ' Assigning an up-down Value outside its Minimum..Maximum throws, so each up-down's
            ' range must cover its track bar's range. When the value is unchanged, the up-down
            ' raises no ValueChanged, and that stops the two handlers from calling each other back
            ' and forth.
            NumericUpDown_warnSpeed.Value = t.Value
        ElseIf t.Name = TrackBar_sensorRange.Name Then
            NumericUpDown_sensorRange.Value = t.Value
            ' All six limit and return setpoints are capped at the sensor range. The track bars
            ' are capped before the up-downs so that the values copied below already fit the
            ' lowered up-down maxima.
            TrackBar_upperLimitShutdown_setVal.Maximum = TrackBar_sensorRange.Value
            TrackBar_lowerLimitShutdown_setVal.Maximum = TrackBar_sensorRange.Value
            TrackBar_upperLimitWarn_setVal.Maximum = TrackBar_sensorRange.Value
            TrackBar_upperLimitWarnReturn.Maximum = TrackBar_sensorRange.Value
            TrackBar_lowerLimitWarn_setVal.Maximum = TrackBar_sensorRange.Value
            TrackBar_lowerLimitWarnReturn.Maximum = TrackBar_sensorRange.Value
            NumericUpDown_upperLimitShutdown_setVal.Maximum = TrackBar_sensorRange.Value
            NumericUpDown_lowerLimitShutdown_setVal.Maximum = TrackBar_sensorRange.Value
            NumericUpDown_upperLimitWarn_setVal.Maximum = TrackBar_sensorRange.Value
            NumericUpDown_upperLimitWarnReturn.Maximum = TrackBar_sensorRange.Value
            NumericUpDown_lowerLimitWarn_setVal.Maximum = TrackBar_sensorRange.Value
            NumericUpDown_lowerLimitWarnReturn.Maximum = TrackBar_sensorRange.Value
            ' The labels and up-downs are refreshed here because lowering a Maximum can pull a
            ' track bar's Value down without that branch running.
            Label_value_upperLimitShutdown_setVal.Text = Unit_Signed(Curve_Type, TrackBar_upperLimitShutdown_setVal.Value)
            NumericUpDown_upperLimitShutdown_setVal.Value = TrackBar_upperLimitShutdown_setVal.Value
            Label_value_lowerLimitShutdown_setVal.Text = Unit_Signed(Curve_Type, TrackBar_lowerLimitShutdown_setVal.Value)
            NumericUpDown_lowerLimitShutdown_setVal.Value = TrackBar_lowerLimitShutdown_setVal.Value

            Label_value_upperLimitWarn_setVal.Text = Unit_Signed(Curve_Type, TrackBar_upperLimitWarn_setVal.Value)
            NumericUpDown_upperLimitWarn_setVal.Value = TrackBar_upperLimitWarn_setVal.Value
            Label_value_upperLimitWarnReturn.Text = Unit_Signed(Curve_Type, TrackBar_upperLimitWarnReturn.Value)
            NumericUpDown_upperLimitWarnReturn.Value = TrackBar_upperLimitWarnReturn.Value

            Label_value_lowerLimitWarn_setVal.Text = Unit_Signed(Curve_Type, TrackBar_lowerLimitWarn_setVal.Value)
            NumericUpDown_lowerLimitWarn_setVal.Value = TrackBar_lowerLimitWarn_setVal.Value
            Label_value_lowerLimitWarnReturn.Text = Unit_Signed(Curve_Type, TrackBar_lowerLimitWarnReturn.Value)
            NumericUpDown_lowerLimitWarnReturn.Value = TrackBar_lowerLimitWarnReturn.Value

            ' For kPa and °C, the range labels become "(0-max)" with that unit. For example, a
            ' range of 200 under curve type 2 gives "(0-200)kPa". In the other case only the range
            ' value label is rewritten, and the six range labels keep their earlier text.
            If Curve_Type = 2 Then '改变量程显示
                Label_value_sensorRange.Text = t.Value & "kPa"
                Label_range_upperLimitShutdown_setVal.Text = "(0-" & TrackBar_upperLimitShutdown_setVal.Maximum & ")kPa"
                Label_range_upperLimitWarn_setVal.Text = "(0-" & TrackBar_upperLimitWarn_setVal.Maximum & ")kPa"
                Label_range_upperLimitWarnReturn.Text = "(0-" & TrackBar_upperLimitWarnReturn.Maximum & ")kPa"
                Label_range_lowerLimitShutdown_setVal.Text = "(0-" & TrackBar_lowerLimitShutdown_setVal.Maximum & ")kPa"
                Label_range_lowerLimitWarn_setVal.Text = "(0-" & TrackBar_lowerLimitWarn_setVal.Maximum & ")kPa"
                Label_range_lowerLimitWarnReturn.Text = "(0-" & TrackBar_lowerLimitWarnReturn.Maximum & ")kPa"
            ElseIf Curve_Type = 1 Then
                Label_value_sensorRange.Text = t.Value & "°C"
                Label_range_upperLimitShutdown_setVal.Text = "(0-" & TrackBar_upperLimitShutdown_setVal.Maximum & ")°C"
                Label_range_upperLimitWarn_setVal.Text = "(0-" & TrackBar_upperLimitWarn_setVal.Maximum & ")°C"
                Label_range_upperLimitWarnReturn.Text = "(0-" & TrackBar_upperLimitWarnReturn.Maximum & ")°C"
                Label_range_lowerLimitShutdown_setVal.Text = "(0-" & TrackBar_lowerLimitShutdown_setVal.Maximum & ")°C"
                Label_range_lowerLimitWarn_setVal.Text = "(0-" & TrackBar_lowerLimitWarn_setVal.Maximum & ")°C"
                Label_range_lowerLimitWarnReturn.Text = "(0-" & TrackBar_lowerLimitWarnReturn.Maximum & ")°C"
            Else
                Label_value_sensorRange.Text = Unit_Signed(Curve_Type, t.Value)
            End If
        ElseIf t.Name = TrackBar_upperLimitShutdown_setVal.Name Then
            Label_value_upperLimitShutdown_setVal.Text = Unit_Signed(Curve_Type, t.Value)
            NumericUpDown_upperLimitShutdown_setVal.Value = t.Value
        ElseIf t.Name = TrackBar_upperLimitShutdownDelay.Name Then
            NumericUpDown_upperLimitShutdownDelay.Value = TrackBar_upperLimitShutdownDelay.Value
            ' Each delay bar updates only its up-down and a time label built by Common.DisTime;
            ' the sensor unit plays no part.
            Label_value_upperLimitShutdownDelay.Text = Common.DisTime(TrackBar_upperLimitShutdownDelay.Value, 1)
        ElseIf t.Name = TrackBar_lowerLimitShutdown_setVal.Name Then
            Label_value_lowerLimitShutdown_setVal.Text = Unit_Signed(Curve_Type, t.Value)
            NumericUpDown_lowerLimitShutdown_setVal.Value = t.Value
        ElseIf t.Name = TrackBar_lowerLimitShutdownDelay.Name Then
            NumericUpDown_lowerLimitShutdownDelay.Value = TrackBar_lowerLimitShutdownDelay.Value
            Label_value_lowerLimitShutdownDelay.Text = Common.DisTime(TrackBar_lowerLimitShutdownDelay.Value, 1)
        ElseIf t.Name = TrackBar_upperLimitWarn_setVal.Name Then
            Label_value_upperLimitWarn_setVal.Text = Unit_Signed(Curve_Type, t.Value)
            NumericUpDown_upperLimitWarn_setVal.Value = t.Value
        ElseIf t.Name = TrackBar_upperLimitWarnReturn.Name Then
            Label_value_upperLimitWarnReturn.Text = Unit_Signed(Curve_Type, t.Value)
            NumericUpDown_upperLimitWarnReturn.Value = t.Value
        ElseIf t.Name = TrackBar_upperLimitWarnDelay.Name Then
            NumericUpDown_upperLimitWarnDelay.Value = TrackBar_upperLimitWarnDelay.Value
            Label_value_upperLimitWarnDelay.Text = Common.DisTime(TrackBar_upperLimitWarnDelay.Value, 1)
        ElseIf t.Name = TrackBar_lowerLimitWarn_setVal.Name Then
            Label_value_lowerLimitWarn_setVal.Text = Unit_Signed(Curve_Type, t.Value)
            NumericUpDown_lowerLimitWarn_setVal.Value = t.Value
        ElseIf t.Name = TrackBar_lowerLimitWarnReturn.Name Then
            Label_value_lowerLimitWarnReturn.Text = Unit_Signed(Curve_Type, t.Value)
            NumericUpDown_lowerLimitWarnReturn.Value = t.Value
        ElseIf t.Name = TrackBar_lowerLimitWarnDelay.Name Then
            NumericUpDown_lowerLimitWarnDelay.Value = TrackBar_lowerLimitWarnDelay.Value
            Label_value_lowerLimitWarnDelay.Text = Common.DisTime(TrackBar_lowerLimitWarnDelay.Value, 1)
        End If
    End Sub
    ''' <summary>
    ''' Builds a value label from the curve type i. Types 0, 1 and any unlisted type give °C with
    ''' °F, 2 gives kPa with Psi and Bar, and 3 gives a bare percentage. Inside this function the
    ''' parameter Val hides VB's Val function.
    ''' </summary>
    Function Unit_Signed(ByVal i As Integer, ByVal Val As Integer) As String
        Select Case i
            Case 0, 1
                ' °F = 32 + 1.8*°C. For example, 25 gives "25°C(77°F)" and -40 gives
                ' "-40°C(-40°F)". The three-part format prints zero as "0", not "-0".
                Return Val & "°C" & "(" & Format(32 + Val * 1.8, "0;-0;0") & "°F)"
            Case 2
                ' For example, 100 gives "100kPa(14.50Psi,1.00Bar)": the value is multiplied by
                ' 0.145 for Psi and divided by 100 for Bar.
                Return Val & "kPa" & "(" & Format(Val * 0.145, "0.00") & "Psi," & Format(Val / 100, "0.00") & "Bar)"
            Case 3
                Return Val & "%"
            Case Else
                Return Val & "°C" & "(" & Format(32 + Val * 1.8, "0;-0;0") & "°F)"
        End Select
    End Function
#End Region

    ''' <summary>
    ''' Index 0 disables the curve button and all three panels. Index 1 or 2 enables only the unit
    ''' panel. Any higher index enables all four. The chosen index is kept in the combo box's Tag.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_curveType.SelectedIndexChanged
        If ComboBox_curveType.SelectedIndex = 0 Then '0:无 ,1 温度传感器,2压力传感器,3湿度,4  其他
            Button_curveSet.Enabled = False
            Panel_unit.Enabled = False
            Panel_openAction.Enabled = False
            Panel_warnSet.Enabled = False
        ElseIf ComboBox_curveType.SelectedIndex = 1 Or ComboBox_curveType.SelectedIndex = 2 Then
            Button_curveSet.Enabled = False
            Panel_unit.Enabled = True
            Panel_openAction.Enabled = False
            Panel_warnSet.Enabled = False
        Else
            Button_curveSet.Enabled = True
            Panel_unit.Enabled = True
            Panel_openAction.Enabled = True
            Panel_warnSet.Enabled = True
        End If
        ComboBox_curveType.Tag = ComboBox_curveType.SelectedIndex
    End Sub
    ''' <summary>
    ''' This is the reverse of the track bar handler. An up-down change sets the paired track bar,
    ''' whose ValueChanged then formats the label, so label text is built in only one place. Typing
    ''' a new range here runs the whole capping cascade through the track bar handler.
    ''' </summary>
    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_warnSpeed.ValueChanged, _
        NumericUpDown_upperLimitWarnReturn.ValueChanged, NumericUpDown_upperLimitWarnDelay.ValueChanged, NumericUpDown_upperLimitWarn_setVal.ValueChanged, _
        NumericUpDown_upperLimitShutdownDelay.ValueChanged, NumericUpDown_upperLimitShutdown_setVal.ValueChanged, NumericUpDown_sensorRange.ValueChanged, _
        NumericUpDown_lowerLimitWarnReturn.ValueChanged, NumericUpDown_lowerLimitWarnDelay.ValueChanged, NumericUpDown_lowerLimitWarn_setVal.ValueChanged, _
        NumericUpDown_lowerLimitShutdownDelay.ValueChanged, NumericUpDown_lowerLimitShutdown_setVal.ValueChanged

        Dim t As NumericUpDown = sender

        If t.Name = NumericUpDown_upperLimitShutdown_setVal.Name Then
            ' Convert.ToInt32 rounds a Decimal to the nearest integer, with halves going to the
            ' even neighbour. Setting a TrackBar Value outside its Minimum..Maximum throws, so
            ' each up-down range must stay inside its track bar range.
            TrackBar_upperLimitShutdown_setVal.Value = Convert.ToInt32(NumericUpDown_upperLimitShutdown_setVal.Value)
        ElseIf t.Name = NumericUpDown_upperLimitShutdownDelay.Name Then
            TrackBar_upperLimitShutdownDelay.Value = Convert.ToInt32(NumericUpDown_upperLimitShutdownDelay.Value)
        ElseIf t.Name = NumericUpDown_lowerLimitShutdown_setVal.Name Then
            TrackBar_lowerLimitShutdown_setVal.Value = Convert.ToInt32(NumericUpDown_lowerLimitShutdown_setVal.Value)
        ElseIf t.Name = NumericUpDown_lowerLimitShutdownDelay.Name Then
            TrackBar_lowerLimitShutdownDelay.Value = Convert.ToInt32(NumericUpDown_lowerLimitShutdownDelay.Value)
        ElseIf t.Name = NumericUpDown_upperLimitWarn_setVal.Name Then
            TrackBar_upperLimitWarn_setVal.Value = Convert.ToInt32(NumericUpDown_upperLimitWarn_setVal.Value)
        ElseIf t.Name = NumericUpDown_upperLimitWarnReturn.Name Then
            TrackBar_upperLimitWarnReturn.Value = Convert.ToInt32(NumericUpDown_upperLimitWarnReturn.Value)
        ElseIf t.Name = NumericUpDown_upperLimitWarnDelay.Name Then
            TrackBar_upperLimitWarnDelay.Value = Convert.ToInt32(NumericUpDown_upperLimitWarnDelay.Value)
        ElseIf t.Name = NumericUpDown_lowerLimitWarn_setVal.Name Then
            TrackBar_lowerLimitWarn_setVal.Value = Convert.ToInt32(NumericUpDown_lowerLimitWarn_setVal.Value)
        ElseIf t.Name = NumericUpDown_lowerLimitWarnReturn.Name Then
            TrackBar_lowerLimitWarnReturn.Value = Convert.ToInt32(NumericUpDown_lowerLimitWarnReturn.Value)
        ElseIf t.Name = NumericUpDown_lowerLimitWarnDelay.Name Then
            TrackBar_lowerLimitWarnDelay.Value = Convert.ToInt32(NumericUpDown_lowerLimitWarnDelay.Value)
        ElseIf t.Name = NumericUpDown_warnSpeed.Name Then
            TrackBar_warnSpeed.Value = Convert.ToInt32(NumericUpDown_warnSpeed.Value)
        ElseIf t.Name = NumericUpDown_sensorRange.Name Then
            TrackBar_sensorRange.Value = Convert.ToInt32(NumericUpDown_sensorRange.Value)
        End If

    End Sub

    ''' <summary>
    ''' Every key release rewrites the whole text through Common.Str_sd, so characters it removes
    ''' vanish as soon as they are typed.
    ''' </summary>
    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox_sensorName.KeyUp
        '键盘抬起事件
        '限制不能输入特殊字符
        TextBox_sensorName.Text = Common.Str_sd(TextBox_sensorName.Text, True)
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_sensorName.LostFocus
        ' A name that is empty or only spaces is replaced by the prompt text in grey. Grey marks
        ' the box as showing the prompt, not a real name.
        If Len(Trim(TextBox_sensorName.Text)) = 0 Then
            TextBox_sensorName.Text = Common.Info(ParaSet.info_Text.输入传感器名称)
            TextBox_sensorName.ForeColor = Color.FromArgb(124, 124, 124)
        End If
    End Sub

    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox_sensorName.MouseClick

        ' The prompt is compared against both language tables, so the box is cleared whichever
        ' language text Common.Info put in it. A name that matches neither table is kept on click.
        If TextBox_sensorName.Text = ParaSet.info_Text_C(ParaSet.info_Text.输入传感器名称) Or _
           TextBox_sensorName.Text = ParaSet.info_Text_E(ParaSet.info_Text.输入传感器名称) Then
            TextBox_sensorName.Text = ""
            TextBox_sensorName.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Text pasted or cut through the right-click menu raises no KeyUp, so the same filter runs
    ''' again on mouse release.
    ''' </summary>
    Private Sub TextBox1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TextBox_sensorName.MouseUp
        '鼠标抬起事件,for 右键复制/粘贴/剪切

        TextBox_sensorName.Text = Common.Str_sd(TextBox_sensorName.Text, True)

    End Sub

End Class
