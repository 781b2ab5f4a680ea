' Handles the sensor settings form's load, close and enabled-change events, moving values between
' the controls and storage through ReadValue and WriteValue. Define.ReadWriteFlag acts as a
' one-shot request: 1 reads, 2 writes, and every enabled change clears it to 0. Load first derives
' the sensor address from the form number, then reads.
Partial Class Frm_Sensor1
    Inherits System.Windows.Forms.Form

    Private Sub Frm_Sensor1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = 1 Then

            Call ReadValue()

            If ComboBox_curveType.SelectedIndex = 0 Then
                Button_curveSet.Enabled = False
            Else
                Button_curveSet.Enabled = True
            End If

            If Len(Trim(TextBox_sensorName.Text)) = 0 Then
                ' A blank name box gets a grey prompt in its place.
                TextBox_sensorName.Text = Common.Info(ParaSet.info_Text.输入传感器名称)
                TextBox_sensorName.ForeColor = Color.FromArgb(124, 124, 124)
            End If

        ElseIf Define.ReadWriteFlag = 2 Then
            Call WriteValue()
        End If
        ' Cleared whatever its value, so each request runs at most once.
        Define.ReadWriteFlag = 0
    End Sub

    Private Sub Frm_Sensor1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form always writes the current values.
        Call WriteValue()
    End Sub

    Private Sub Frm_Sensor1_FormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Define.Sensor_Frm_Num < 4 Then
            Define.Sensor_Addr1 = Define.Sensor_Frm_Num - 1
            ' Each sensor spans 36 addresses: form number 2 gives Sensor_Addr1 1 and address 165 +
            ' 36 = 201; numbers 4 or above leave both unchanged.
            Define.Sensor_Addr = 165 + Define.Sensor_Addr1 * 36
        End If
        Call Linguister()
        Call InitForm()
        flagcombobox1 = True
        Call ReadValue()


        ' Sensor type index 0 disables the settings panels; curve index 0 disables unit, action
        ' and warning; indices 1 or 2 enable only the unit panel; others enable everything.
        If ComboBox_sensorType.SelectedIndex = 0 Then
            Panel_sensorSet.Enabled = False
            Panel_warnSet.Enabled = False
        ElseIf ComboBox_curveType.SelectedIndex = 0 Then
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
    End Sub
End Class
