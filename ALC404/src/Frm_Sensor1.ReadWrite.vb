' Moves one sensor's settings between the shared IndataConfig word array and this form's combo
' boxes, track bars and check boxes, and sets captions and list contents by the language code in
' InitValue(1). InitForm clears the lists and refills them by language. ReadValue copies the
' 20-word block starting at Sensor_Addr into the controls, and WriteValue writes the same controls
' back to the same offsets, so both methods must keep one offset layout. The sensor's custom name
' is kept apart from that block, in Config_string_define_CN or Config_string_define_US at index 5
' + Sensor_Addr1, and only when Sensor_Frm_Num is below 4. WriteZiKu gathers the non-ASCII
' characters of a text box into shared glyph lists and counters.
Imports System.Math
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Partial Public Class Frm_Sensor1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks captions by InitValue(1): 0 and 2 give identical Chinese captions, and every other
    ''' value gives English. InitForm instead treats 1 as English and fills no lists for 2.
    ''' </summary>
    Private Sub Linguister()

        If InitValue(1) = 0 Then
            CheckBox_lowerLimitShutdown.Text = "过低停机"
            CheckBox_lowerLimitWarn.Text = "过低警告"
            CheckBox_upperLimitShutdown.Text = "过高停机"
            CheckBox_upperLimitWarn.Text = "过高警告"
            Label_name_curveType.Text = "曲线类型"
            Label_name_displayUnit.Text = "显示单位"
            Label_name_openAction.Text = "开路动作"
            Label_name_lowerLimitShutdown_setVal.Text = "阈值"
            Label_name_lowerLimitShutdownDelay.Text = "延时值"
            Label_name_lowerLimitWarn_setVal.Text = "阈值"
            Label_name_lowerLimitWarnDelay.Text = "延时值"
            Label_name_lowerLimitWarnReturn.Text = "返回值"
            Label_name_sensorName.Text = "传感器自定义名称"
            Label_name_sensorRange.Text = "量程"
            Label_name_sensorType.Text = "传感器类型"
            Label_name_upperLimitShutdown_setVal.Text = "阈值"
            Label_name_upperLimitShutdownDelay.Text = "延时值"
            Label_name_upperLimitWarn_setVal.Text = "阈值"
            Label_name_upperLimitWarnDelay.Text = "延时值"
            Label_name_upperLimitWarnReturn.Text = "返回值"
            Label_name_warnSpeed.Text = "报警转速"
        ElseIf InitValue(1) = 2 Then
            CheckBox_lowerLimitShutdown.Text = "过低停机"
            CheckBox_lowerLimitWarn.Text = "过低警告"
            CheckBox_upperLimitShutdown.Text = "过高停机"
            CheckBox_upperLimitWarn.Text = "过高警告"
            Label_name_curveType.Text = "曲线类型"
            Label_name_displayUnit.Text = "显示单位"
            Label_name_openAction.Text = "开路动作"
            Label_name_lowerLimitShutdown_setVal.Text = "阈值"
            Label_name_lowerLimitShutdownDelay.Text = "延时值"
            Label_name_lowerLimitWarn_setVal.Text = "阈值"
            Label_name_lowerLimitWarnDelay.Text = "延时值"
            Label_name_lowerLimitWarnReturn.Text = "返回值"
            Label_name_sensorName.Text = "传感器自定义名称"
            Label_name_sensorRange.Text = "量程"
            Label_name_sensorType.Text = "传感器类型"
            Label_name_upperLimitShutdown_setVal.Text = "阈值"
            Label_name_upperLimitShutdownDelay.Text = "延时值"
            Label_name_upperLimitWarn_setVal.Text = "阈值"
            Label_name_upperLimitWarnDelay.Text = "延时值"
            Label_name_upperLimitWarnReturn.Text = "返回值"
            Label_name_warnSpeed.Text = "报警转速"
        Else
            CheckBox_lowerLimitShutdown.Text = _
                 "Low Shutdown"
            CheckBox_lowerLimitWarn.Text = _
                "Low Warning"
            CheckBox_upperLimitShutdown.Text = _
     "High Shutdown"
            CheckBox_upperLimitWarn.Text = _
      "High Warning"
            Label_name_curveType.Text = _
      "Curve Type"
            Label_name_displayUnit.Text = _
      "Display Unit"
            Label_name_openAction.Text = _
      "Open Action"
            Label_name_lowerLimitShutdown_setVal.Text = _
      "SetVal"
            Label_name_lowerLimitShutdownDelay.Text = _
      "Delay"
            Label_name_lowerLimitWarn_setVal.Text = _
      "SetVal"
            Label_name_lowerLimitWarnDelay.Text = _
      "Delay"
            Label_name_lowerLimitWarnReturn.Text = _
      "Return"
            Label_name_sensorName.Text = _
      "Sensor Name"
            Label_name_sensorRange.Text = _
      "Sensor Range"
            Label_name_sensorType.Text = _
      "Sensor Type"
            Label_name_upperLimitShutdown_setVal.Text = _
      "SetVal"
            Label_name_upperLimitShutdownDelay.Text = _
      "Delay"
            Label_name_upperLimitWarn_setVal.Text = _
      "SetVal"
            Label_name_upperLimitWarnDelay.Text = _
      "Delay"
            Label_name_upperLimitWarnReturn.Text = _
      "Return"
            Label_name_warnSpeed.Text = _
      "Speed Warn"


        End If
    End Sub
  
    ''' <summary>
    ''' Hands Frm_curve its inputs through the shared fields Curve_Caption and Curve_CommBox, which
    ''' are set before ShowDialog so they hold this form's values while the modal dialog runs.
    ''' Curve_CommBox receives the combo box object itself, not its index or text.
    ''' </summary>
    Private Sub Button_curveSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_curveSet.Click
        '设置曲线
        Curve_Caption = Me.Text + "--" + ComboBox_sensorType.Text
        Curve_CommBox = ComboBox_curveType

        Frm_curve.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each of these four handlers enables a threshold panel only while its check box is ticked.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_upperLimitShutdown.CheckedChanged
        Panel_upperLimitShutdown.Enabled = CheckBox_upperLimitShutdown.Checked

    End Sub

 
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_lowerLimitShutdown.CheckedChanged
        Panel_lowerLimitShutdown.Enabled = CheckBox_lowerLimitShutdown.Checked
    End Sub
 
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_upperLimitWarn.CheckedChanged
        Panel_upperLimitWarn.Enabled = CheckBox_upperLimitWarn.Checked
    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_lowerLimitWarn.CheckedChanged
        Panel_lowerLimitWarn.Enabled = CheckBox_lowerLimitWarn.Checked
    End Sub

    ''' <summary>
    ''' Resets the lists before ReadValue fills them. Language 0 allows a 10-character name and
    ''' Chinese list items; language 1 allows 20 characters and English items. For any other
    ''' language, or when Sensor_Frm_Num is 4 or more, the sensor type and open action lists stay
    ''' empty and MaxLength keeps its previous value.
    ''' </summary>
    Private Sub InitForm()

        '初始化
        ComboBox_sensorType.Items.Clear()
        ' ComboBox_curveType is emptied here and not refilled in this method. ReadValue calls
        ' Sensor_select before it sets the curve index.
        ComboBox_curveType.Items.Clear()
        ComboBox_openAction.Items.Clear()
        flagcombobox1 = False

        '将草图全部设置为可设置
        Panel_sensorSet.Enabled = True
        Panel_warnSet.Enabled = True

        If InitValue(1) = 0 Then
            '窗体初始化
            TextBox_sensorName.MaxLength = 10
            If Sensor_Frm_Num < 4 Then
                ComboBox_sensorType.Items.AddRange(SensorType_C)
                ComboBox_openAction.Items.AddRange(SensorOpenAction_C)
            End If
        ElseIf InitValue(1) = 1 Then
            TextBox_sensorName.MaxLength = 20
            If Sensor_Frm_Num < 4 Then
                ComboBox_sensorType.Items.AddRange(SensorType_E)
                ComboBox_openAction.Items.AddRange(SensorOpenAction_E)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads the block at Sensor_Addr. +0 is the type, +1 the curve, +2 the open action, +3 the
    ''' warn speed, +4 the range and +5 the display unit. +6..8 hold the upper shutdown flag, setVal
    ''' and delay, and +9..11 the same for the lower shutdown. +12..15 hold the upper warn flag,
    ''' setVal, return and delay, and +16..19 the same for the lower warn.
    ''' </summary>
    Private Sub ReadValue()
        '读取窗体参数

        Dim translang As Byte = 0
        Dim sensor As UShort = 0
        Dim curve As UShort = 0
        Dim temp_string As String = ""
        Dim SensorDefaultName As UShort = 0

        temp_string = ""

        Try
            ComboBox_sensorType.SelectedIndex = _
                            IndataConfig(Sensor_Addr)

            ComboBox_openAction.SelectedIndex = _
                           IndataConfig(Sensor_Addr + 2)

            TrackBar_sensorRange.Value = _
                          IndataConfig(Sensor_Addr + 4)

            ' Type, open action and range are already set when Sensor_select runs, and curve type
            ' and display unit are assigned only after it. Moving those assignments above this
            ' call changes the state Sensor_select sees.
            Sensor_select()

            ComboBox_curveType.SelectedIndex = _
                                    IndataConfig(Sensor_Addr + 1)
            ComboBox_displayUnit.SelectedIndex = _
                                                IndataConfig(Sensor_Addr + 5)

            ' A stored value outside a TrackBar's Minimum..Maximum, or an index past a combo box's
            ' item count, throws ArgumentOutOfRangeException. The Catch then leaves every later
            ' control with its old value.
            TrackBar_warnSpeed.Value = _
                                                        IndataConfig(Sensor_Addr + 3)


            ' The stored word converts to Boolean: 0 gives False and any nonzero value, such as
            ' the 1 that WriteValue stores, gives True.
            CheckBox_upperLimitShutdown.Checked = _
                                    IndataConfig(Sensor_Addr + 6)

            TrackBar_upperLimitShutdown_setVal.Value = _
                                    IndataConfig(Sensor_Addr + 7)
            TrackBar_upperLimitShutdownDelay.Value = _
                                    IndataConfig(Sensor_Addr + 8)

            CheckBox_upperLimitWarn.Checked = _
                                    IndataConfig(Sensor_Addr + 12)

            TrackBar_upperLimitWarn_setVal.Value = _
                                   IndataConfig(Sensor_Addr + 13)
            TrackBar_upperLimitWarnReturn.Value = _
                                    IndataConfig(Sensor_Addr + 14)

            TrackBar_upperLimitWarnDelay.Value = _
                                  IndataConfig(Sensor_Addr + 15)

            CheckBox_lowerLimitShutdown.Checked = _
                         IndataConfig(Sensor_Addr + 9)

            TrackBar_lowerLimitShutdown_setVal.Value = _
                                     IndataConfig(Sensor_Addr + 10)

            TrackBar_lowerLimitShutdownDelay.Value = _
                                     IndataConfig(Sensor_Addr + 11)

            CheckBox_lowerLimitWarn.Checked = _
                                      IndataConfig(Sensor_Addr + 16)

            TrackBar_lowerLimitWarn_setVal.Value = _
                                    IndataConfig(Sensor_Addr + 17)
            TrackBar_lowerLimitWarnReturn.Value = _
                                    IndataConfig(Sensor_Addr + 18)
            TrackBar_lowerLimitWarnDelay.Value = _
                                     IndataConfig(Sensor_Addr + 19)


            If Sensor_Frm_Num < 4 Then
                '寻找用户定义名称
                If InitValue(1) = 0 Then

                    ' The name table index is offset by 5; for example, Sensor_Addr1 = 2 reads
                    ' entry 7.
                    temp_string = CStr(Config_string_define_CN(5 + Sensor_Addr1))

                Else
                    temp_string = CStr(Config_string_define_US(5 + Sensor_Addr1))

                End If

                '用户自定义名称
                TextBox_sensorName.Text = Trim(temp_string)

                '检查
                If Len(Trim(TextBox_sensorName.Text)) = 0 Then
                    '没有自定义名称

                    TextBox_sensorName.Text = Info(info_Text.输入传感器名称)
                    ' A blank stored name shows the placeholder prompt in grey (124,124,124) so it
                    ' reads as a hint rather than a real name.
                    TextBox_sensorName.ForeColor = Color.FromArgb(124, 124, 124)

                End If


            End If
        Catch ex As Exception


            MsgBox(Me.Text + "   " + Info(info_Text.读取配置数据错误))
            ' Leaving here also skips the panel sync below, so the panels keep whatever state they
            ' had.
            Exit Sub
        End Try

        ' Assigning Checked the value it already has raises no CheckedChanged, so the panels are
        ' synced explicitly here instead of relying on the handlers.
        Panel_upperLimitShutdown.Enabled = CheckBox_upperLimitShutdown.Checked
        Panel_lowerLimitShutdown.Enabled = CheckBox_lowerLimitShutdown.Checked
        Panel_upperLimitWarn.Enabled = CheckBox_upperLimitWarn.Checked
        Panel_lowerLimitWarn.Enabled = CheckBox_lowerLimitWarn.Checked
    End Sub


    ''' <summary>
    ''' Mirrors ReadValue, offset for offset. IIf returns Object, so each flag is converted to
    ''' UShort as 1 or 0.
    ''' </summary>
    Public Sub WriteValue()
        Dim TempName As String = ""
        Dim originaString As String = ""
        Dim temp_sensor As UShort = 511
        Dim temp_curve As UShort = 511
        Dim temp_unit As UShort = 511
        Dim translang As UShort = 0
        Dim sensor As UShort = 0
        Dim temp_string As String = ""
        '写窗体参数
        Try

            IndataConfig(Sensor_Addr + 0) = _
           ComboBox_sensorType.SelectedIndex
            IndataConfig(Sensor_Addr + 1) = _
                       ComboBox_curveType.SelectedIndex
            IndataConfig(Sensor_Addr + 5) = _
                         ComboBox_displayUnit.SelectedIndex

            IndataConfig(Sensor_Addr + 2) = _
                                        ComboBox_openAction.SelectedIndex

            IndataConfig(Sensor_Addr + 3) = _
                                      TrackBar_warnSpeed.Value
            IndataConfig(Sensor_Addr + 4) = _
                           TrackBar_sensorRange.Value

            IndataConfig(Sensor_Addr + 6) = CType(IIf(CheckBox_upperLimitShutdown.Checked, 1, 0), UShort)
            IndataConfig(Sensor_Addr + 7) = _
                            TrackBar_upperLimitShutdown_setVal.Value
            IndataConfig(Sensor_Addr + 8) = _
                                  TrackBar_upperLimitShutdownDelay.Value

            IndataConfig(Sensor_Addr + 12) = CType(IIf(CheckBox_upperLimitWarn.Checked, 1, 0), UShort)
            IndataConfig(Sensor_Addr + 13) = _
                                   TrackBar_upperLimitWarn_setVal.Value
            IndataConfig(Sensor_Addr + 14) = _
                                    TrackBar_upperLimitWarnReturn.Value
            IndataConfig(Sensor_Addr + 15) = _
                                  TrackBar_upperLimitWarnDelay.Value

            IndataConfig(Sensor_Addr + 9) = CType(IIf(CheckBox_lowerLimitShutdown.Checked, 1, 0), UShort)
            IndataConfig(Sensor_Addr + 10) = _
                                     TrackBar_lowerLimitShutdown_setVal.Value
            IndataConfig(Sensor_Addr + 11) = _
                                     TrackBar_lowerLimitShutdownDelay.Value

            IndataConfig(Sensor_Addr + 16) = CType(IIf(CheckBox_lowerLimitWarn.Checked, 1, 0), UShort)
            IndataConfig(Sensor_Addr + 17) = _
                                    TrackBar_lowerLimitWarn_setVal.Value
            IndataConfig(Sensor_Addr + 18) = _
                                    TrackBar_lowerLimitWarnReturn.Value
            IndataConfig(Sensor_Addr + 19) = _
                                     TrackBar_lowerLimitWarnDelay.Value


            '如果不是初始内容并且不是"输入传感器名称"
            If (TextBox_sensorName.Text <> info_Text_C(50)) _
                                       And _
                           (TextBox_sensorName.Text <> info_Text_E(50)) Then

                ' Placeholder text in either language counts as no name and is stored as an empty
                ' string, so ReadValue shows the placeholder again next time. A real name is
                ' trimmed and written back so the box matches what is stored.
                TempName = Trim(TextBox_sensorName.Text)
                TextBox_sensorName.Text = TempName
            Else
                TempName = ""
            End If

            ' Language 0 writes the CN table and every other value writes the US table, matching
            ' the table ReadValue chooses.
            If Sensor_Frm_Num < 4 Then
                If InitValue(1) = 0 Then
                    Config_string_define_CN(5 + Sensor_Addr1) = TempName
                Else
                    Config_string_define_US(5 + Sensor_Addr1) = TempName
                End If


            End If

        Catch ex As Exception
            ' Offsets written before a failure keep their new values, and the message shows the
            ' full exception text.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Adds each new non-ASCII character of txt to LabelStrWord, its code to LabelStrWordUcode and
    ''' its size to ByteNum, and counts it in Wi. These shared totals are not reset here, so they
    ''' build up across calls. Blank text and the current language's placeholder add nothing.
    ''' </summary>
    Private Sub WriteZiKu(ByVal txt As TextBox)
        Dim originaString As String = ""
        Dim i As Integer
        Dim temp As String
        Dim count As Integer

        If Len(Trim(txt.Text)) = 0 Then

            Exit Sub
        End If
        '如果不是初始内容
        originaString = CStr(IIf(InitValue(1) = 0, _
                        info_Text_C(50), _
                       info_Text_E(50)))

        If txt.Text <> originaString Then

            ' Mid$ positions are 1-based, so the loop runs from 1 to the text length.
            For i = 1 To Len(txt.Text)
                temp = Mid$(txt.Text, i, 1)
                ' Asc returns the code in the current ANSI code page, where a double-byte
                ' character can come back negative, so this test keeps only non-ASCII characters.
                If (Asc(temp) < 0 Or Asc(temp) >= 128) _
                        Then

                    ' This empty branch skips a character whose ANSI code is 128 or whose UTF-16
                    ' code is below 247. For example, U+00E9 (233) is skipped and U+4E2D (20013)
                    ' goes on to the next test.
                    If Asc(temp) = 128 Or AscW(temp) < 247 Then

                    ElseIf (InStr(StrWord, temp, CompareMethod.Text) = 0 Or _
                            InStr(OtherStrWord, temp, CompareMethod.Text) <> 0) And _
                                InStr(LabelStrWord, temp, CompareMethod.Text) = 0 Then


                        ' Only reached when the character is not yet in LabelStrWord, and either
                        ' absent from StrWord or present in OtherStrWord. The LabelStrWord check
                        ' counts each character once; CompareMethod.Text makes every InStr test
                        ' ignore case.
                        LabelStrWord = LabelStrWord + temp
                        ' Adding 65536 forces five hex digits and Mid$ keeps the last four, giving
                        ' a zero-padded code. For example, U+00F8 gives 248 + 65536 = 65784, hex
                        ' 100F8, kept as "00F8".
                        LabelStrWordUcode = LabelStrWordUcode + _
                                     Mid$(Hex$(AscW(temp) + 65536), 2, 4)


                        ' Whatever GetZiku returns for the character is added to the running
                        ' ByteNum.
                        ByteNum = ByteNum + _
                                      GetZiku(temp)


                        Wi = Wi + 1
                        ' The flag is only ever set to True here, never cleared.
                        WriteChinese = True


                    End If
                End If
            Next

        End If
    End Sub
End Class
