' Builds the module-level lookup tables for alarm names, configuration item names, default
' configuration values and alarm action types, each by resizing its array with ReDim and filling
' fixed index blocks. AlarmName fills its entries by calling GetAlarmString, which asks
' NorleNix.SharedFun for a name in the current NorleNix.Common.Language, passing an extra severity
' suffix for selected alarm groups. Fun_Name_init and InitConfig_Init use the same block start
' offsets, so GetName(k) and InitConfig(k) describe the same item. GetActionName and ActionType
' share a 272-slot layout. Every routine starts with ReDim, so calling one again throws away
' whatever the earlier call built.
Imports System.Windows.Forms
Imports ALC404.Define

Module Initial_Value

    ''' <summary>
    ''' Returns the display name of alarm bit Index from the three per-language tables. With the
    ''' default FlexFlag of -1 it is a plain GetLanString lookup. Other FlexFlag values mark an
    ''' alarm group whose chosen bits are resolved through GetUserConfigLanString instead. That call
    ''' takes a slot number m in the Config_string_define tables and a localized severity word.
    ''' </summary>
    Function GetAlarmString(ByVal Index As UInt16, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String, Optional ByVal FlexFlag As Integer = -1) As String
        Dim i As Integer
        Dim m As Integer
        Dim openstr As String
        Dim highstr As String
        Dim lowstr As String
        Dim shutdownstr As String
        Dim tripstopstr As String
        ' The severity words follow NorleNix.Common.Language, not InitValue(1), so they can differ
        ' in language from the fixed names that AlarmName writes.
        Dim warnstr As String

        'String flag value setting
        If (NorleNix.Common.Language = NorleNix.Common._Language.简体中文) Then
            openstr = "开路"
            highstr = "高"
            lowstr = "低"
            shutdownstr = "停机"
            tripstopstr = "跳闸停机"
            warnstr = "警告"
        ElseIf (NorleNix.Common.Language = NorleNix.Common._Language.繁体中文) Then
            openstr = "開路"
            highstr = "高"
            lowstr = "低"
            shutdownstr = "停機"
            tripstopstr = "跳閘停機"
            warnstr = "警告"
        Else
            ' The English words carry a leading space and the Chinese ones do not. They are passed
            ' unchanged as the last argument of GetUserConfigLanString.
            openstr = " Open"
            highstr = " High"
            lowstr = " Low"
            shutdownstr = " Shutdown"
            tripstopstr = " Trip Stop"
            warnstr = " Warn"
        End If

        ' Any exception from the lookups below makes the function return "******", so a bad index
        ' or a missing table shows up as that marker rather than an error.
        Try
            ' Index is a UInt16 from 0 to 65535, so it always fits in the Integer i.
            i = Index
            If FlexFlag = -1 Then
                GetAlarmString = NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E)
            Else
                ' Each case maps only some bits to a slot m. Every other bit, and every FlexFlag
                ' not listed, falls back to the plain GetLanString lookup.
                Select Case FlexFlag
                    ' Bits 1 to 5 map to slots 0 to 4 (m = i - 1) with the shutdown word. For
                    ' example, i = 3 gives m = 2. Bits 0, 6 and 7 use the plain lookup.
                    Case 6
                        If i = 1 Then
                            m = 0
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, shutdownstr)
                        ElseIf (i = 2) Then
                            m = 1
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, shutdownstr)
                        ElseIf (i = 3) Then
                            m = 2
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, shutdownstr)
                        ElseIf (i = 4) Then
                            m = 3
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, shutdownstr)
                        ElseIf (i = 5) Then
                            m = 4
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, shutdownstr)
                        Else
                            GetAlarmString = NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E)
                        End If

                    ' Bits 4, 5 and 6 take slots 5, 6 and 7 with the high word. Bits 0, 1 and 2
                    ' take the same slots 5, 6 and 7 with the low word. So i = 1 and i = 5 both
                    ' read slot 6, one marked low and one high. Bits 3 and 7 use the plain lookup.
                    Case 7
                        If i = 4 Then
                            m = 5
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, highstr)
                        ElseIf (i = 5) Then
                            m = 6
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, highstr)
                        ElseIf (i = 6) Then
                            m = 7
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, highstr)
                        ElseIf (i = 0) Then
                            m = 5
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, lowstr)
                        ElseIf (i = 1) Then
                            m = 6
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, lowstr)
                        ElseIf (i = 2) Then
                            m = 7
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, lowstr)
                        Else
                            GetAlarmString = NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E)
                        End If

                    ' Bits 0, 1 and 2 take slots 5, 6 and 7 with the open word. Bits 3 to 7 use
                    ' the plain lookup.
                    Case 8
                        If (i = 0) Then
                            m = 5
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, openstr)
                        ElseIf (i = 1) Then
                            m = 6
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, openstr)
                        ElseIf (i = 2) Then
                            m = 7
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, openstr)
                        Else
                            GetAlarmString = NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E)
                        End If

                    ' Same bit-to-slot mapping as case 6 (bits 1 to 5 to slots 0 to 4), but with
                    ' the trip-stop word.
                    Case 12
                        If i = 1 Then
                            m = 0
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, tripstopstr)
                        ElseIf (i = 2) Then
                            m = 1
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, tripstopstr)
                        ElseIf (i = 3) Then
                            m = 2
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, tripstopstr)
                        ElseIf (i = 4) Then
                            m = 3
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, tripstopstr)
                        ElseIf (i = 5) Then
                            m = 4
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, tripstopstr)
                        Else
                            GetAlarmString = NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E)
                        End If

                    ' Bits 0 to 4 map straight to slots 0 to 4 (m = i) with the warn word. This is
                    ' one bit lower than cases 6 and 12, where bit 1 is the first to use slot 0.
                    Case 16
                        If (i = 0) Then
                            m = 0
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, warnstr)
                        ElseIf (i = 1) Then
                            m = 1
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, warnstr)
                        ElseIf (i = 2) Then
                            m = 2
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, warnstr)
                        ElseIf (i = 3) Then
                            m = 3
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, warnstr)
                        ElseIf (i = 4) Then
                            m = 4
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, warnstr)
                        Else
                            GetAlarmString = NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E)
                        End If

                    ' Same high/low mapping as case 7: bits 4 to 6 and bits 0 to 2 both land on
                    ' slots 5 to 7.
                    Case 18
                        If i = 4 Then
                            m = 5
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, highstr)
                        ElseIf (i = 5) Then
                            m = 6
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, highstr)
                        ElseIf (i = 6) Then
                            m = 7
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, highstr)
                        ElseIf (i = 0) Then
                            m = 5
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, lowstr)
                        ElseIf (i = 1) Then
                            m = 6
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, lowstr)
                        ElseIf (i = 2) Then
                            m = 7
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, lowstr)
                        Else
                            GetAlarmString = NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E)
                        End If

                    ' Same open mapping as case 8: bits 0 to 2 land on slots 5 to 7.
                    Case 19
                        If (i = 0) Then
                            m = 5
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, openstr)
                        ElseIf (i = 1) Then
                            m = 6
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, openstr)
                        ElseIf (i = 2) Then
                            m = 7
                            GetAlarmString = NorleNix.SharedFun.GetUserConfigLanString(i, m, Str_C, Str_TW, Str_E, _
                                Config_string_define_CN_dis, Config_string_define_CN_dis, Config_string_define_US_dis, openstr)
                        Else
                            GetAlarmString = NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E)
                        End If

                    ' Any FlexFlag value other than -1 and the seven values above behaves like the
                    ' default lookup.
                    Case Else
                        GetAlarmString = NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E)

                End Select
            End If

        Catch ex As Exception
            ' The marker is also the result when the fallback GetLanString call itself throws.
            GetAlarmString = "******"
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds GetActionName, 272 slots indexed 0 to 271. Slots 0 to 31 hold fixed common-alarm
    ''' and mode names. Slots 32 to 191 hold twenty groups of eight alarm-bit names taken from the
    ''' ParaSet tables. Slots 192 to 271 are not written here and stay Nothing.
    ''' </summary>
    Public Sub AlarmName()
        Dim i As Integer = 0

        ' ReDim without Preserve clears the whole array, so slots not assigned below end up
        ' Nothing.
        ReDim GetActionName(271)

        ' InitValue(1) picks the language of the fixed names: 0 gives Chinese and 1 gives English.
        ' Any other value leaves slots 0 to 31 as Nothing, while the loop below still fills slots
        ' 32 to 191.
        If InitValue(1) = 0 Then
            GetActionName(0) = "公共报警"
            GetActionName(1) = "公共警告报警"
            GetActionName(2) = "公共停机报警"
            GetActionName(3) = "公共跳闸停机报警"
            GetActionName(4) = "保留"
            GetActionName(5) = "保留1"
            GetActionName(6) = "保留2"
            GetActionName(7) = "保留3"
            GetActionName(8) = "保留"
            GetActionName(9) = "保留"
            GetActionName(10) = "保留"
            GetActionName(11) = "保留"
            GetActionName(12) = "保留"
            GetActionName(13) = "保留"
            GetActionName(14) = "保留"
            GetActionName(15) = "保留"

            '模式
            GetActionName(16) = "测试模式"
            GetActionName(17) = "系统在自动模式"
            GetActionName(18) = "系统在手动模式"
            GetActionName(19) = "系统在停机模式"
            GetActionName(20) = "远程开机模式"
            GetActionName(21) = "定时开机模式"
            GetActionName(22) = "日落开机模式"
            GetActionName(23) = "深度睡眠模式"
            GetActionName(24) = "保留"
            GetActionName(25) = "保留"
            GetActionName(26) = "保留"
            GetActionName(27) = "保留"
            GetActionName(28) = "保留"
            GetActionName(29) = "保留"
            GetActionName(30) = "保留"
            GetActionName(31) = "保留"
        ElseIf InitValue(1) = 1 Then
            GetActionName(0) = "Common Alarm"
            GetActionName(1) = "Common Warn Alarm"
            GetActionName(2) = "Common Shutdown Alarm"
            GetActionName(3) = "Common Trip And Stop Alarm"
            GetActionName(4) = "Reserved"
            GetActionName(5) = "Reserved1"
            GetActionName(6) = "Reserved2"
            GetActionName(7) = "Reserved3"
            GetActionName(8) = "Reserved"
            GetActionName(9) = "Reserved"
            GetActionName(10) = "Reserved"
            GetActionName(11) = "Reserved"
            GetActionName(12) = "Reserved"
            GetActionName(13) = "Reserved"
            GetActionName(14) = "Reserved"
            GetActionName(15) = "Reserved"


            '模式
            GetActionName(16) = "Test Mode"
            GetActionName(17) = "Auto Timer Mode"
            GetActionName(18) = "Manual Mode"
            GetActionName(19) = "Stop Mode"
            GetActionName(20) = "Remote Start Mode"
            GetActionName(21) = "Scheduled Start Mode"
            GetActionName(22) = "SunRise/Set Mode"
            GetActionName(23) = "Deep Sleep Mode"
            GetActionName(24) = "Reserved"
            GetActionName(25) = "Reserved"
            GetActionName(26) = "Reserved"
            GetActionName(27) = "Reserved"
            GetActionName(28) = "Reserved"
            GetActionName(29) = "Reserved"
            GetActionName(30) = "Reserved"
            GetActionName(31) = "Reserved"
        End If

        '8 shutdown
        For i = 0 To 7
            ' Each group owns eight consecutive slots, starting at 32 + 8 × its position in this
            ' list. Within a group, slot start + i is alarm bit i. For example, the second
            ' shutdown group covers slots 40 to 47.
            GetActionName(32 + i) = GetAlarmString(CUShort(i), ParaSet.ShutDown1_C, ParaSet.ShutDown1_TW, ParaSet.ShutDown1_E)       'SHUTDOWN1Alarm
            GetActionName(40 + i) = GetAlarmString(CUShort(i), ParaSet.ShutDown2_C, ParaSet.ShutDown2_TW, ParaSet.ShutDown2_E)       'SHUTDOWN2Alarm
            ' The shutdown groups 3, 4 and 5 pass FlexFlags 6, 7 and 8. For example, group 4 at i
            ' = 5 hits case 7, gets m = 6 with the high word, and lands in slot 61. Group 3 at i =
            ' 0 falls through to the plain lookup in slot 48.
            GetActionName(48 + i) = GetAlarmString(CUShort(i), ParaSet.ShutDown3_C, ParaSet.ShutDown3_TW, ParaSet.ShutDown3_E, 6)    'SHUTDOWN3Alarm 
            GetActionName(56 + i) = GetAlarmString(CUShort(i), ParaSet.ShutDown4_C, ParaSet.ShutDown4_TW, ParaSet.ShutDown4_E, 7)    'SHUTDOWN4Alarm
            GetActionName(64 + i) = GetAlarmString(CUShort(i), ParaSet.ShutDown5_C, ParaSet.ShutDown5_TW, ParaSet.ShutDown5_E, 8)    'SHUTDOWN5Alarm

            GetActionName(72 + i) = GetAlarmString(CUShort(i), ParaSet.ShutDown6_C, ParaSet.ShutDown6_TW, ParaSet.ShutDown6_E)       'SHUTDOWN6Alarm
            GetActionName(80 + i) = GetAlarmString(CUShort(i), ParaSet.ShutDown7_C, ParaSet.ShutDown7_TW, ParaSet.ShutDown7_E)       'SHUTDOWN7Alarm
            GetActionName(88 + i) = GetAlarmString(CUShort(i), ParaSet.ShutDown8_C, ParaSet.ShutDown8_TW, ParaSet.ShutDown8_E)       'SHUTDOWN8Alarm

            '2 electrical trip
            GetActionName(96 + i) = GetAlarmString(CUShort(i), ParaSet.elecTripShutDown1_C, ParaSet.elecTripShutDown1_TW, ParaSet.elecTripShutDown1_E, 12)   'ElectricTripStop1Alarm
            ' Together with the line above, the electrical-trip groups fill slots 96 to 111. Only
            ' the first group passes FlexFlag 12, which gives the trip-stop word for its bits 1 to
            ' 5.
            GetActionName(104 + i) = GetAlarmString(CUShort(i), ParaSet.elecTripShutDown2_C, ParaSet.elecTripShutDown2_TW, ParaSet.elecTripShutDown2_E)       'ElectricTripStop2Alarm

            '10 warning
            GetActionName(112 + i) = GetAlarmString(CUShort(i), ParaSet.Alarm1_C, ParaSet.Alarm1_TW, ParaSet.Alarm1_E)
            ' The ten warning groups fill slots 112 to 191. Alarm3, Alarm5 and Alarm6 pass
            ' FlexFlags 16, 18 and 19. All other groups use the plain lookup.
            GetActionName(120 + i) = GetAlarmString(CUShort(i), ParaSet.Alarm2_C, ParaSet.Alarm2_TW, ParaSet.Alarm2_E)
            GetActionName(128 + i) = GetAlarmString(CUShort(i), ParaSet.Alarm3_C, ParaSet.Alarm3_TW, ParaSet.Alarm3_E, 16)
            GetActionName(136 + i) = GetAlarmString(CUShort(i), ParaSet.Alarm4_C, ParaSet.Alarm4_TW, ParaSet.Alarm4_E)
            GetActionName(144 + i) = GetAlarmString(CUShort(i), ParaSet.Alarm5_C, ParaSet.Alarm5_TW, ParaSet.Alarm5_E, 18)
            GetActionName(152 + i) = GetAlarmString(CUShort(i), ParaSet.Alarm6_C, ParaSet.Alarm6_TW, ParaSet.Alarm6_E, 19)
            GetActionName(160 + i) = GetAlarmString(CUShort(i), ParaSet.Alarm7_C, ParaSet.Alarm7_TW, ParaSet.Alarm7_E)
            GetActionName(168 + i) = GetAlarmString(CUShort(i), ParaSet.Alarm8_C, ParaSet.Alarm8_TW, ParaSet.Alarm8_E)
            GetActionName(176 + i) = GetAlarmString(CUShort(i), ParaSet.Alarm9_C, ParaSet.Alarm9_TW, ParaSet.Alarm9_E)
            GetActionName(184 + i) = GetAlarmString(CUShort(i), ParaSet.Alarm10_C, ParaSet.Alarm10_TW, ParaSet.Alarm10_E)
        Next
    End Sub

    ''' <summary>
    ''' Fills GetName with configuration item names in the language chosen by InitValue(1), copying
    ''' each source array into its block.
    ''' </summary>
    Sub Fun_Name_init()
        Dim index1 As Integer

        Dim index_self As Integer = 0

        ' The table keeps the 880 entries Works gives it, as the print-out reads up to 549; 0 to
        ' 459 are named here. Each block starts where the previous one ends: the engine block is
        ' 18 + 80 = 98, which is the generator start, and the last aux block ends at 450 + 9 =
        ' 459. Changing a block length means shifting every later start in both language branches
        ' and in InitConfig_Init.
        ReDim GetName(879)

        ' For InitValue(1) = 0 the Chinese arrays are copied, and for 1 the arrays with the _E
        ' suffix. Any other value leaves all 880 entries Nothing after the ReDim.
        If InitValue(1) = 0 Then
            '*******工作状态
            index_self = 0
            For index1 = 0 To 17
                GetName(index_self + index1) = ConfigString_state(index1)
            Next

            '*******发动机数据
            index_self = 18
            For index1 = 0 To 79
                GetName(index_self + index1) = ConfigString_engine(index1)
            Next

            '*******发电机相关数据
            index_self = 98
            For index1 = 0 To 39
                GetName(index_self + index1) = ConfigString_generator(index1)
            Next

            index_self = 138
            For index1 = 0 To 18
                GetName(index_self + index1) = ConfigString_load(index1)
            Next

            '*******机组模式数据
            index_self = 157
            For index1 = 0 To 7
                GetName(index_self + index1) = ConfigString_module(index1)
            Next

            ' sensor name 

            '*******模拟量
            index_self = 165
            ' The 108 sensor names span 165 to 272. InitConfig_Init covers the same span as three
            ' 36-entry blocks at 165, 201 and 237.
            For index1 = 0 To 107
                GetName(index_self + index1) = ConfigString_sensor(index1)
            Next

            index_self = 273
            For index1 = 0 To 29
                GetName(index_self + index1) = ConfigString_input(index1)
            Next

            index_self = 303
            For index1 = 0 To 48
                GetName(index_self + index1) = ConfigString_output(index1)
            Next

            index_self = 352
            For index1 = 0 To 62
                GetName(index_self + index1) = ConfigString_scheduled(index1)
            Next

            '*******市电相关数据
            index_self = 415
            For index1 = 0 To 24
                GetName(index_self + index1) = ConfigString_mains(index1)
            Next

            ' Both aux blocks copy the same ten ConfigString_aux entries. Only the appended text
            ' differs, so entries 440 to 449 end in "CN" and entries 450 to 459 end in "EN".
            index_self = 440
            For index1 = 0 To 9
                GetName(index_self + index1) = ConfigString_aux(index1) & "CN"
            Next

            index_self = 450
            For index1 = 0 To 9
                GetName(index_self + index1) = ConfigString_aux(index1) & "EN"
            Next
        ElseIf InitValue(1) = 1 Then
            '*******工作状态
            index_self = 0
            ' The English branch keeps the identical offsets and lengths, so an index means the
            ' same item in either language.
            For index1 = 0 To 17
                GetName(index_self + index1) = ConfigString_state_E(index1)
            Next

            '*******发动机数据
            index_self = 18
            For index1 = 0 To 79
                GetName(index_self + index1) = ConfigString_engine_E(index1)
            Next

            '*******发电机相关数据
            index_self = 98
            For index1 = 0 To 39
                GetName(index_self + index1) = ConfigString_generator_E(index1)
            Next

            index_self = 138
            For index1 = 0 To 18
                GetName(index_self + index1) = ConfigString_load_E(index1)
            Next

            '*******机组模式数据
            index_self = 157
            For index1 = 0 To 7
                GetName(index_self + index1) = ConfigString_module_E(index1)
            Next

            ' sensor name 

            '*******模拟量
            index_self = 165
            For index1 = 0 To 107
                GetName(index_self + index1) = ConfigString_sensor_E(index1)
            Next

            index_self = 273
            For index1 = 0 To 29
                GetName(index_self + index1) = ConfigString_input_E(index1)
            Next

            index_self = 303
            For index1 = 0 To 48
                GetName(index_self + index1) = ConfigString_output_E(index1)
            Next

            index_self = 352
            For index1 = 0 To 62
                GetName(index_self + index1) = ConfigString_scheduled_E(index1)
            Next

            '*******市电相关数据
            index_self = 415
            For index1 = 0 To 24
                GetName(index_self + index1) = ConfigString_mains_E(index1)
            Next

            index_self = 440
            For index1 = 0 To 9
                GetName(index_self + index1) = ConfigString_aux_E(index1) & "CN"
            Next

            index_self = 450
            For index1 = 0 To 9
                GetName(index_self + index1) = ConfigString_aux_E(index1) & "EN"
            Next
        End If
    End Sub

    ''' <summary>
    ''' Adds one to the caller's variable in place and returns the new value, like a pre-increment.
    ''' For example, with i = 3 the variable becomes 4 and 4 is returned. With no As clause the
    ''' return type is Object.
    ''' </summary>
    Function ADD_SELF(ByRef i As Integer)
        i = i + 1
        Return i
    End Function

    ''' <summary>
    ''' Rebuilds InitConfig with default values at the same block offsets as GetName. It then asks
    ''' Common.Set_Str_Name to store the default aux names, clears two 20-entry ranges and empties
    ''' the SPN name tables. The ReDim discards any configuration already loaded into InitConfig.
    ''' </summary>
    Sub InitConfig_Init()
        Dim index1 As Integer

        Dim index_self As Integer = 0


        '*****************初始配置*****************

        ReDim InitConfig(879)

        '*******工作状态
        index_self = 0
        ' Blocks: state 0 to 17, engine 18 to 97, generator 98 to 137, load 138 to 156, module 157
        ' to 164, sensors 165 to 272, input 273 to 302, output 303 to 351, scheduled 352 to 414,
        ' mains 415 to 439. Each start equals the previous start plus its length.
        For index1 = 0 To 17
            InitConfig(index_self + index1) = StandValue_stateTimer(index1)
        Next

        '*******发动机数据
        index_self = 18
        For index1 = 0 To 79
            InitConfig(index_self + index1) = StandValue_engine(index1)
        Next

        '*******发电机相关数据
        index_self = 98
        For index1 = 0 To 39
            InitConfig(index_self + index1) = StandValue_generator(index1)
        Next

        index_self = 138
        For index1 = 0 To 18
            InitConfig(index_self + index1) = StandValue_load(index1)
        Next

        '*******机组模式数据
        index_self = 157
        For index1 = 0 To 7
            InitConfig(index_self + index1) = StandValue_module(index1)
        Next

        ' sensor name 
        index_self = 165
        ' The three sensor default tables of 36 entries each are laid end to end: 165 + 36 = 201,
        ' 201 + 36 = 237, and 237 + 36 = 273, where the input block starts.
        For index1 = 0 To 35
            InitConfig(index_self + index1) = StandValue_sensor1(index1)
        Next
        index_self = 201
        For index1 = 0 To 35
            InitConfig(index_self + index1) = StandValue_sensor2(index1)
        Next
        index_self = 237
        For index1 = 0 To 35
            InitConfig(index_self + index1) = StandValue_sensor3(index1)
        Next

        index_self = 273
        For index1 = 0 To 29
            InitConfig(index_self + index1) = StandValue_input(index1)
        Next

        index_self = 303
        For index1 = 0 To 48
            InitConfig(index_self + index1) = StandValue_output(index1)
        Next

        index_self = 352
        For index1 = 0 To 62
            InitConfig(index_self + index1) = StandValue_scheduled(index1)
        Next

        '*******市电相关数据
        index_self = 415
        For index1 = 0 To 24
            InitConfig(index_self + index1) = StandValue_mains(index1)
        Next

        index_self = 440
        ' Entries 440 to 539, one hundred in all, are each set to the value 8224 before the name
        ' writes below.
        For index1 = 0 To 99
            InitConfig(index_self + index1) = 8224
        Next
        index_self = 440
        For index1 = 0 To 4
            ' Chinese names start at 440 + 10 × k for k = 0 to 9, giving each name a 10-entry
            ' stride. In "输入口" & index1 + 1 the addition binds tighter than &, so k = 0 to 4 give
            ' "输入口1" to "输入口5" rather than appending "0" then "1".
            Common.Set_Str_Name((index_self + 10 * index1), "输入口" & index1 + 1, 0)
        Next
        index1 = 5
        Common.Set_Str_Name(index_self + 10 * index1, "发动机温度", 0)
        index1 = 6
        Common.Set_Str_Name(index_self + 10 * index1, "机油压力", 0)
        index1 = 7
        Common.Set_Str_Name(index_self + 10 * index1, "燃油位", 0)
        index1 = 8
        ' With index1 = 8, index1 - 8 + 1 evaluates to 1 before concatenation, giving "发电机组1" at
        ' 440 + 80 = 520.
        Common.Set_Str_Name((index_self + 10 * index1), "发电机组" & index1 - 8 + 1, 0)
        index1 = 9
        Common.Set_Str_Name(index_self + 10 * index1, "城市名称", 0)

        index_self = 440 + 10 * 10
        For index1 = 0 To 4
            ' English names start 100 entries later, at 540 + 10 × k, so they run from 540 up to
            ' 630. The same precedence gives "Input1" to "Input5" and "Genset1".
            Common.Set_Str_Name((index_self + 10 * index1), "Input" & index1 + 1, 0)
        Next
        index1 = 5
        Common.Set_Str_Name(index_self + 10 * index1, "Engine Temp.", 0)
        index1 = 6
        Common.Set_Str_Name(index_self + 10 * index1, "Oil Pressure", 0)
        index1 = 7
        Common.Set_Str_Name(index_self + 10 * index1, "Fuel Level", 0)
        index1 = 8
        Common.Set_Str_Name((index_self + 10 * index1), "Genset" & index1 - 8 + 1, 0)
        index1 = 9
        Common.Set_Str_Name(index_self + 10 * index1, "City Name", 0)

        For index1 = 0 To 19
            ' Entries 640 to 659 and 760 to 779 are set to 0 after all the Set_Str_Name calls.
            ' They are therefore zero whatever those calls wrote.
            InitConfig(640 + index1) = 0
            InitConfig(760 + index1) = 0
        Next

        For index1 = 0 To 11
            ' Entries 0 to 11 of both SPN name tables are set to empty strings, so each table
            ' needs at least 12 elements or this line throws.
            Config_string_SPN_CN(index1) = ""
            Config_string_SPN_US(index1) = ""
        Next

    End Sub


    ''' <summary>
    ''' Rebuilds ActionType with the same 272-slot layout as GetActionName, tagging each alarm slot
    ''' with a type code stored as text.
    ''' </summary>
    Sub HGM_Action_Init()
        Dim index1 As Integer

        ' Slots not assigned below (0 to 31, 192 to 199 and 208 to 271) stay Nothing after this
        ' ReDim.
        ReDim ActionType(271)

        index1 = 32
        For index1 = 32 To 95
            ' Slots 32 to 95 are the eight shutdown groups in GetActionName and get "0", since
            ' CStr(CByte(0)) is "0".
            ActionType(index1) = CStr(CByte(0))
        Next
        For index1 = 96 To 111
            ' Slots 96 to 111 are the two electrical-trip groups and get "1".
            ActionType(index1) = CStr(CByte(1))
        Next
        For index1 = 112 To 191
            ' Slots 112 to 191 are the ten warning groups and get "3".
            ActionType(index1) = CStr(CByte(3))
        Next
        For index1 = 200 To 207
            ' Slots 200 to 207 get "4". AlarmName gives these slots no name, so they hold Nothing
            ' in GetActionName.
            ActionType(index1) = CStr(CByte(4))
        Next
    End Sub
End Module
