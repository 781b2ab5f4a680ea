''' <summary>
''' 日出日落页 (&amp;H108000): 配置字 406-414 (ALC404_Config_Scheduled 的城市信息设置使能, 城市选择, 经度, 经度分,
''' 纬度, 纬度分, 时区, sunRise_Delay, sunSet_Delay). 列表中的城市取 ParaSet.City_Info 的一行; 自定义城市
''' (下标 0) 的名称和数值保存在 InitValue(7..12). 写入按钮: ComCmd.WriteSunrise_setData 与 WorkNum = 9, 状态
''' 10 检查密码后调用 writeSunriseSetData.
''' </summary>
Public Class Frm_Sunriseset
    ' 按 408-414 的顺序; 时区以 0.1 小时为单位, 数字框显示小时.
    Dim Bars() As TrackBar
    ''' <summary>
    ''' Nums and Vals follow the same index order as Bars, so one index finds a slider, its number
    ''' box and its value label in every handler below.
    ''' </summary>
    Dim Nums() As NumericUpDown
    Dim Vals() As Label

    ''' <summary>
    ''' ReadWriteFlag is shared state set elsewhere: 1 reloads the controls from IndataConfig, 2
    ''' copies the controls back. It is reset to 0 so the request is handled only once.
    ''' </summary>
    Private Sub Frm_Sunriseset_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf ReadWriteFlag = 2 Then
            WriteValue()
        End If
        ReadWriteFlag = 0
    End Sub

    Private Sub Frm_Sunriseset_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The timer is stopped before the last save, so it no longer runs on the closing form.
        TmrDisplay.Enabled = False
        WriteValue()
    End Sub

    Private Sub Frm_Sunriseset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The arrays must be filled before ReadValue runs, because setting a slider raises the
        ' handlers that look the sender up in these arrays.
        Bars = New TrackBar() {TrackBar_Longitude, TrackBar_LongitudeMin, TrackBar_Latitude, TrackBar_LatitudeMin, TrackBar_TimeZone, TrackBar_SunriseDelay, TrackBar_SunsetDelay}
        Nums = New NumericUpDown() {NumericUpDown_Longitude, NumericUpDown_LongitudeMin, NumericUpDown_Latitude, NumericUpDown_LatitudeMin, NumericUpDown_TimeZone, NumericUpDown_SunriseDelay, NumericUpDown_SunsetDelay}
        Vals = New Label() {Label_value_Longitude, Label_value_LongitudeMin, Label_value_Latitude, Label_value_LatitudeMin, Label_value_TimeZone, Label_value_SunriseDelay, Label_value_SunsetDelay}
        ' City names must be in the list before ReadValue sets SelectedIndex, or that index is out
        ' of range and throws.
        If InitValue(1) = 1 Then
            ComboBox_City.Items.AddRange(ParaSet.City_E)
        Else
            ComboBox_City.Items.AddRange(ParaSet.City_C)
        End If
        Linguister()
        ReadValue()
        TmrDisplay.Enabled = True
        ' Calling the tick directly sets the write button's state at once, without waiting for the
        ' first timer interval.
        TmrDisplay_Tick(Nothing, Nothing)
    End Sub

    Private Sub Linguister()
        If InitValue(1) = 0 Then
            GroupBox_City.Text = "日出日落城市设置"
            CheckBox_CityEnable.Text = "城市信息设置使能"
            Label_name_City.Text = "城市选择"
            Label_name_CityName.Text = "自定义城市名称"
            Label_name_Longitude.Text = "城市经度"
            Label_name_LongitudeMin.Text = "城市经度分"
            Label_name_Latitude.Text = "城市纬度"
            Label_name_LatitudeMin.Text = "城市纬度分"
            Label_name_TimeZone.Text = "城市时区"
            GroupBox_Delay.Text = "日出日落延时"
            Label_name_SunriseDelay.Text = "日出延时"
            Label_name_SunsetDelay.Text = "日落延时"
            Button_Write.Text = "写入日出日落设置"
        ElseIf InitValue(1) = 2 Then
            GroupBox_City.Text = "日出日落城市設置"
            CheckBox_CityEnable.Text = "城市信息設置使能"
            Label_name_City.Text = "城市選擇"
            Label_name_CityName.Text = "自定義城市名稱"
            Label_name_Longitude.Text = "城市經度"
            Label_name_LongitudeMin.Text = "城市經度分"
            Label_name_Latitude.Text = "城市緯度"
            Label_name_LatitudeMin.Text = "城市緯度分"
            Label_name_TimeZone.Text = "城市時區"
            GroupBox_Delay.Text = "日出日落延時"
            Label_name_SunriseDelay.Text = "日出延時"
            Label_name_SunsetDelay.Text = "日落延時"
            Button_Write.Text = "寫入日出日落設置"
        Else
            GroupBox_City.Text = "Sunrise/Sunset City"
            CheckBox_CityEnable.Text = "City Info Enable"
            Label_name_City.Text = "City"
            Label_name_CityName.Text = "User City Name"
            Label_name_Longitude.Text = "Longitude"
            Label_name_LongitudeMin.Text = "Longitude Minutes"
            Label_name_Latitude.Text = "Latitude"
            Label_name_LatitudeMin.Text = "Latitude Minutes"
            Label_name_TimeZone.Text = "Time Zone"
            GroupBox_Delay.Text = "Sunrise/Sunset Delay"
            Label_name_SunriseDelay.Text = "Sunrise Delay"
            Label_name_SunsetDelay.Text = "Sunset Delay"
            Button_Write.Text = "Write Sunrise/Sunset"
        End If
    End Sub

    Private Sub ReadValue()
        Try
            ' Any nonzero word counts as enabled.
            CheckBox_CityEnable.Checked = (IndataConfig(406) <> 0)
            ' 选城市会先填入 City_Info 或 InitValue 的值, 随后由配置字覆盖.
            ComboBox_City.SelectedIndex = IndataConfig(407)
            ' The custom name is always loaded, even when a listed city is selected.
            TextBox_CityName.Text = InitValue(7)
            For i As Integer = 0 To 6
                ' A word outside a slider's Minimum..Maximum throws ArgumentOutOfRangeException.
                ' The Catch then shows the error message, and the sliders after it keep their old
                ' values.
                Bars(i).Value = Cint16(IndataConfig(408 + i))
            Next
        Catch ex As Exception
            MsgBox(Me.Text & "   " & Common.Info(info_Text.读取配置数据错误))
        End Try
    End Sub

    Public Sub WriteValue()
        Try
            IndataConfig(406) = CUShort(IIf(CheckBox_CityEnable.Checked, 1, 0))
            IndataConfig(407) = CUShort(ComboBox_City.SelectedIndex)
            For i As Integer = 0 To 6
                ' This is the reverse of ReadValue: slider i goes to word 408+i.
                IndataConfig(408 + i) = Cuint16(Bars(i).Value)
            Next
            ' 自定义城市留在 InitValue, 退出时存入 Init.ini.
            If ComboBox_City.SelectedIndex = 0 Then
                InitValue(7) = TextBox_CityName.Text
                ' Only the first five sliders (longitude, its minutes, latitude, its minutes and
                ' time zone) belong to the custom city. The two delays are not saved per city.
                For i As Integer = 0 To 4
                    InitValue(8 + i) = Bars(i).Value
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' 列表中的城市用 City_Info 的经纬度和时区, 不可修改; 自定义城市 (0) 用 InitValue(8..12), 可修改.
    ''' </summary>
    Private Sub ComboBox_City_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_City.SelectedIndexChanged
        Dim c As Integer = ComboBox_City.SelectedIndex
        ' Each slider assignment raises TrackBarNum_ValueChanged, which updates the number box and
        ' label. Val turns non-numeric stored text into 0.
        For i As Integer = 0 To 4
            If c = 0 Then
                Bars(i).Value = Val(InitValue(8 + i))
            Else
                Bars(i).Value = ParaSet.City_Info(c, i)
            End If
            ' Listed cities keep fixed coordinates, so only index 0 can be edited.
            Bars(i).Enabled = (c = 0)
            Nums(i).Enabled = (c = 0)
        Next
        TextBox_CityName.Enabled = (c = 0)
    End Sub

    Private Sub TrackBarNum_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TrackBar_Longitude.ValueChanged, TrackBar_LongitudeMin.ValueChanged, TrackBar_Latitude.ValueChanged, _
                TrackBar_LatitudeMin.ValueChanged, TrackBar_TimeZone.ValueChanged, TrackBar_SunriseDelay.ValueChanged, TrackBar_SunsetDelay.ValueChanged
        ' The sender's position in Bars selects both its branch and its partner box and label.
        Dim i As Integer = Array.IndexOf(Bars, sender)
        Dim v As Integer = Bars(i).Value
        Select Case i
            Case 4
                ' The time zone is stored in tenths of an hour. For example, 80 shows "UTC+8.0"
                ' and -55 shows "UTC-5.5". Zero shows "UTC+0.0".
                NumericUpDown_TimeZone.Value = v / 10
                Label_value_TimeZone.Text = "UTC" & Format(v / 10, "+0.0;-0.0")
            Case 5, 6
                Nums(i).Value = v
                ' DisTime gets the slider value times 60. For example, 5 passes 300.
                Vals(i).Text = Common.DisTime(CUInt(v * 60), 1)
            Case Else
                Nums(i).Value = v
                ' Even indexes (0 and 2, whole degrees) get "°", and odd indexes (1 and 3,
                ' minutes) get "′". For example, 30 at index 1 shows "30′".
                Vals(i).Text = v & IIf(i Mod 2 = 0, "°", "′")
        End Select
    End Sub

    Private Sub NumericUpDownNum_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles NumericUpDown_Longitude.ValueChanged, NumericUpDown_LongitudeMin.ValueChanged, NumericUpDown_Latitude.ValueChanged, _
                NumericUpDown_LatitudeMin.ValueChanged, NumericUpDown_TimeZone.ValueChanged, NumericUpDown_SunriseDelay.ValueChanged, NumericUpDown_SunsetDelay.ValueChanged
        Dim i As Integer = Array.IndexOf(Nums, sender)
        ' The time-zone box holds hours, so it is scaled back to tenths: 5.5 gives 55.
        ' Convert.ToInt32 rounds halves to the even integer.
        Bars(i).Value = Convert.ToInt32(Nums(i).Value * IIf(i = 4, 10, 1))
    End Sub

    Private Sub TmrDisplay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        ' Writing is blocked whenever either communication error flag is set.
        Button_Write.Enabled = Not (ComData_Err Or Com_Err)
    End Sub

    Private Sub Button_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Write.Click
        ' WriteValue runs first so IndataConfig holds the on-screen values before the write is
        ' requested through the flag and WorkNum.
        WriteValue()
        ComCmd.WriteSunrise_setData = True
        WorkNum = 9
    End Sub

    ''' <summary>
    ''' 状态 10 在密码检查后调用 (默认实例, 页面可以没有打开, 所以取 IndataConfig): 按 ALC404_Config_Sun 的布局,
    ''' 城市选择 (407) 和日落_日出时间延时 (高字节 sunSet_Delay 414, 低字节 sunRise_Delay 413), 以功能码 7 写到
    ''' SUN_Addr.
    ''' </summary>
    Public Sub writeSunriseSetData()
        ' The array is sized to the last enum index, so it covers every index from 0 up to the
        ' delay word.
        Dim SunData(ALC404_Config_Sun.日落_日出时间延时) As UInt16
        SunData(ALC404_Config_Sun.城市选择) = IndataConfig(407)
        ' Each delay is cut to its low 8 bits. Sunset goes in the high byte and sunrise in the low
        ' byte. For example, 414=30 and 413=15 give 30*256+15 = 7695.
        SunData(ALC404_Config_Sun.日落_日出时间延时) = (IndataConfig(414) And &HFF) << 8 Or (IndataConfig(413) And &HFF)
        ' Only the result of the write decides which of the two messages is shown.
        If ReadWriteData_SUN(ModAddr, 7, SUN_Addr, SunData) Then
            MsgBox(Info(info_Text.日出日落信息写入完成), MsgBoxStyle.Information, Info(info_Text.提示))
        Else
            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
        End If
    End Sub
End Class
