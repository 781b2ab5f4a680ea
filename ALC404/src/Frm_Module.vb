''' <summary>
''' 模块设置 (ALC404_Config_module, IndataConfig 157-164): 157 device address 1-254 (the range of
''' FrmMain's address list), 158 language (index of Language), 159 start mode (index of
''' ALC404_PowerMode), 160 password 0-9999, 161/162 boot screen enable and delay (0-60 s), 163/164 deep
''' sleep enable and delay (s).
''' </summary>
Public Class Frm_Module

    ''' <summary>
    ''' Uses the same ReadWriteFlag protocol as the other config forms: 1 loads, 2 stores, and the
    ''' flag is then cleared so each request runs once.
    ''' </summary>
    Private Sub Frm_Module_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
        If (ReadWriteFlag = 1) Then
            ReadValue()
        ElseIf (ReadWriteFlag = 2) Then
            WriteValue()
        End If
        ReadWriteFlag = 0
    End Sub
    ''' <summary>
    ''' Closing the form stores the page, so the settings reach IndataConfig even without a write
    ''' request.
    ''' </summary>
    Private Sub Frm_Module_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    Private Sub Frm_Module_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both combos are filled before ReadValue, because their SelectedIndex is set from words
        ' 158 and 159 and an index outside the list throws.
        If (InitValue(1) = 0) OrElse (InitValue(1) = 2) Then
            ComboBox_language.Items.AddRange(Language_C)
            ComboBox_powerMode.Items.AddRange(ALC404_PowerMode_C)
        Else
            ComboBox_language.Items.AddRange(Language_E)
            ComboBox_powerMode.Items.AddRange(ALC404_PowerMode_E)
        End If
        Linguister()
        ' ReadValue runs first so that the panel lines below copy the check states it has loaded.
        ReadValue()
        ' CheckedChanged fires only on a change, so the panels are synced here.
        Panel_bootScreenDelay.Enabled = CheckBox_bootScreen.Checked
        Panel_deepSleepDelay.Enabled = CheckBox_deepSleep.Checked
    End Sub

    ''' <summary>
    ''' InitValue(1) equal to 0 or 2 gives Chinese captions and any other value English, matching
    ''' the lists chosen in the load handler.
    ''' </summary>
    Private Sub Linguister()
        If (InitValue(1) = 0) OrElse (InitValue(1) = 2) Then
            GroupBox_module.Text = "模块设置"
            Label_name_address.Text = "设备地址"
            Label_name_language.Text = "语言选择"
            Label_name_powerMode.Text = "开机模式选择"
            Label_name_password.Text = "口令设置"
            CheckBox_bootScreen.Text = "开机界面使能"
            Button_bootPicture.Text = "下载开机画面"
            Label_name_bootScreenDelay.Text = "开机界面延时"
            CheckBox_deepSleep.Text = "深度睡眠使能"
            Label_name_deepSleepDelay.Text = "深度睡眠延时"
        Else
            GroupBox_module.Text = "Module Settings"
            Label_name_address.Text = "Module Address"
            Label_name_language.Text = "Language"
            Label_name_powerMode.Text = "Power On Mode"
            Label_name_password.Text = "Password"
            CheckBox_bootScreen.Text = "Boot Screen Enable"
            Button_bootPicture.Text = "Download Boot Picture"
            Label_name_bootScreenDelay.Text = "Boot Screen Delay"
            CheckBox_deepSleep.Text = "Deep Sleep Enable"
            Label_name_deepSleepDelay.Text = "Deep Sleep Delay"
        End If
    End Sub

    ''' <summary>
    ''' Fills the controls in word order 157 to 164. An exception leaves the earlier controls set,
    ''' shows the read error and returns before the labels are refreshed.
    ''' </summary>
    Private Sub ReadValue()
        Try
            TrackBar_address.Value = IndataConfig(157)
            ComboBox_language.SelectedIndex = IndataConfig(158)
            ComboBox_powerMode.SelectedIndex = IndataConfig(159)
            ' The password has no slider and goes straight into the NumericUpDown, so a stored
            ' value outside its range throws here.
            NumericUpDown_password.Value = IndataConfig(160)
            CheckBox_bootScreen.Checked = (IndataConfig(161) <> 0)
            TrackBar_bootScreenDelay.Value = IndataConfig(162)
            CheckBox_deepSleep.Checked = (IndataConfig(163) <> 0)
            TrackBar_deepSleepDelay.Value = IndataConfig(164)
        Catch ex As Exception
            MsgBox(Text & "   " & Info(info_Text.读取配置数据错误))
            Return
        End Try
        ' A value equal to the slider's old one raises no ValueChanged, so the labels are set here.
        TrackBarNum_Scroll(TrackBar_address, EventArgs.Empty)
        TrackBarNum_Scroll(TrackBar_bootScreenDelay, EventArgs.Empty)
        TrackBarNum_Scroll(TrackBar_deepSleepDelay, EventArgs.Empty)
    End Sub

    Private Sub WriteValue()
        Try
            IndataConfig(157) = TrackBar_address.Value
            ' CUShort of -1, the index when nothing is selected, throws OverflowException. The
            ' Catch below handles it, leaving word 157 written and the later words unchanged.
            IndataConfig(158) = CUShort(ComboBox_language.SelectedIndex)
            IndataConfig(159) = CUShort(ComboBox_powerMode.SelectedIndex)
            ' WriteConfig sends word 160 only with IFWriteContrPassword set, so it is set when the
            ' password on the page differs from the stored one.
            If NumericUpDown_password.Value <> IndataConfig(160) Then
                ' The flag is set here and never cleared by this form. An unchanged password
                ' leaves both the flag and word 160 as they were; for example, a stored 1234 with
                ' 4321 on the page sets the flag and stores 4321.
                IFWriteContrPassword = True
                IndataConfig(160) = NumericUpDown_password.Value
            End If
            ' The enable words are stored as 1 or 0.
            IndataConfig(161) = IIf(CheckBox_bootScreen.Checked, 1, 0)
            IndataConfig(162) = TrackBar_bootScreenDelay.Value
            IndataConfig(163) = IIf(CheckBox_deepSleep.Checked, 1, 0)
            IndataConfig(164) = TrackBar_deepSleepDelay.Value
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub TrackBarNum_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                              Handles TrackBar_address.ValueChanged, TrackBar_bootScreenDelay.ValueChanged, TrackBar_deepSleepDelay.ValueChanged
        ' The sender is matched by Name, so the direct calls from ReadValue reach the right case.
        Dim senderTrackBar As TrackBar = sender
        Select Case senderTrackBar.Name
            Case TrackBar_address.Name
                ' Setting the NumericUpDown raises MultiNumericUpDown_ValueChanged, which writes
                ' the same value back to the slider. The unchanged value raises no further event,
                ' so the pair does not loop.
                NumericUpDown_address.Value = senderTrackBar.Value
                Label_value_address.Text = CStr(senderTrackBar.Value)
            Case TrackBar_bootScreenDelay.Name
                NumericUpDown_bootScreenDelay.Value = senderTrackBar.Value
                Label_value_bootScreenDelay.Text = Common.DisTime(senderTrackBar.Value, 1)
            Case TrackBar_deepSleepDelay.Name
                NumericUpDown_deepSleepDelay.Value = senderTrackBar.Value
                Label_value_deepSleepDelay.Text = Common.DisTime(senderTrackBar.Value, 1)
        End Select
    End Sub
    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                                                NumericUpDown_address.ValueChanged, NumericUpDown_bootScreenDelay.ValueChanged, NumericUpDown_deepSleepDelay.ValueChanged
        ' The typed value is sent to the matching slider, and the slider's ValueChanged then
        ' updates the label.
        Dim senderNumeric As NumericUpDown = sender
        Select Case senderNumeric.Name
            Case NumericUpDown_address.Name
                TrackBar_address.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_bootScreenDelay.Name
                TrackBar_bootScreenDelay.Value = Convert.ToInt32(senderNumeric.Value)
            Case NumericUpDown_deepSleepDelay.Name
                TrackBar_deepSleepDelay.Value = Convert.ToInt32(senderNumeric.Value)
        End Select
    End Sub

    Private Sub CheckBox_bootScreen_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_bootScreen.CheckedChanged
        ' The delay row can be edited only while its enable box is ticked; the load handler
        ' applies the same rule once after ReadValue.
        Panel_bootScreenDelay.Enabled = CheckBox_bootScreen.Checked
    End Sub
    Private Sub CheckBox_deepSleep_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_deepSleep.CheckedChanged
        Panel_deepSleepDelay.Enabled = CheckBox_deepSleep.Checked
    End Sub
    ''' <summary>
    ''' The boot screen picture is chosen and sent by the picture download form.
    ''' </summary>
    Private Sub Button_bootPicture_Click(sender As Object, e As EventArgs) Handles Button_bootPicture.Click
        ' ShowDialog is modal, so this page waits until the picture form is closed.
        NorleNix.Common.warnFrm.ShowDialog()
    End Sub
End Class
