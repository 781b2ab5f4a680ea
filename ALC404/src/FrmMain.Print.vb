' Builds a printable listing of the ALC404 controller's configuration and hands it to the print
' system. The menu handler fills the parameter names, then printButton_Click turns each stored
' setting in IndataConfig into a "name=value" line and writes all lines to PrintConfigTemp.hgm in
' the startup folder. Numeric codes are replaced by option text from the Chinese or English label
' arrays, chosen by InitValue(1). After the file is closed, a page setup dialog and a print
' preview run a PrintDocument whose pages come from pd_PrintPage. printFont, PageNum and
' streamToPrint are form-level state that this routine resets, closes or disposes around that
' preview.
Imports NorleNix.CANBUS
Imports System.Timers
Imports VB = Microsoft.VisualBasic
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "printbutton"


    ''' <summary>
    ''' 打印: the parameter names come from GetName, which Fun_Name_init fills.
    ''' </summary>
    Private Sub 打印PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打印PToolStripMenuItem.Click
        ' Runs before printButton_Click so that every GetName call made while building the listing
        ' sees the filled name table.
        Call Fun_Name_init()
        ' Writes the listing file first and then shows page setup and preview; failures in either
        ' stage end in a message box rather than an exception to the caller.
        Call printButton_Click()
    End Sub

#Region "打印按钮单击事件"
    ''' <summary>
    ''' 打印按钮单击事件
    ''' </summary>
    Private Sub printButton_Click()

        Dim fp As Integer
        Dim i As Integer
        Dim j As Integer
        Dim gettext As String = ""
        ' Slots 0 to 1850 are available, but the ALC404 loop fills at most slots 0 to 501. Every
        ' other slot stays Nothing and is skipped when writing, so a line's slot number, not its
        ' setting index, decides where it lands in the file.
        Dim operates(1850) As String

        Dim ErrorInfo As Exception
        Dim pd As PrintDocument
        '配置打印文件

        i = 0
        j = 0

        '打印生成TXT文本

        Try
            '定义文件名
            fp = FreeFile()

            '写文件
            FileOpen(fp, Application.StartupPath + "\PrintConfigTemp.hgm", OpenMode.Output)

            ' The flag is 2 only while fr is switched off and on again, and it is back to 0 before
            ' any setting is read.
            ReadWriteFlag = 2       '告知扫描线程，进入配置相关操作
            fr.Enabled = False
            fr.Enabled = True
            ReadWriteFlag = 0
            '先将配置信息读出然后写入文件中，再打印文件

            If (InitValue(1) = 0) Then
                ' The header is always the first line of the file; InitValue(1) = 0 picks Chinese
                ' text here and in every branch below, and any other value picks English.
                Print(fp, "控制器型号=" & InitValue(0) & vbNewLine)
            Else
                Print(fp, "Controller Type=" & InitValue(0) & vbNewLine)
            End If

            ' Only this controller type fills operates, so for any other InitValue(0) the file
            ' holds just the header line.
            If InitValue(0) = "ALC404" Then
                For i = 0 To 549
                    ' Raw values of 32768 and above are passed through Common.Cint16 before printing.
                    ' Anything lower prints as stored.
                    If IndataConfig(i) >= 32768 Then
                        gettext = GetName(i) & "=" & CStr(Common.Cint16(IndataConfig(i)))
                    Else
                        gettext = GetName(i) & "=" & CStr(IndataConfig(i))
                    End If

                    ' Settings 185 to 200, 221 to 236 and 257 to 272 are skipped, and each later
                    ' range is shifted down by 16 per gap so slots stay contiguous. For example, i
                    ' = 184 goes to slot 184 and i = 201 to slot 185, while i = 256 goes to 224
                    ' and i = 273 to 225.
                    If i <= 184 Then
                        j = i                                                   '通用参数，与ALC414相一致
                    ElseIf i >= 201 And i <= 220 Then
                        j = i - 16                                              '' 同步参数 :AMF25:V230.1 and ALC4S:V300.0
                    ElseIf i >= 237 And i <= 256 Then
                        j = i - 32                                              '' 保护与定时
                    ElseIf i >= 273 And i < 540 Then
                        j = i - 48                                              ' 键盘输出
                    ElseIf i >= 540 And i < 550 Then
                        j = i - 48
                        ' These ten settings print text from Config_string_define instead of a
                        ' number. Their case labels i - 24 run from 516 to 525, and several of
                        ' those labels appear in the Select below. For example, i = 541 gives
                        ' label 517, so this text can still be replaced there.
                        gettext = GetName(i) & "=" & Config_string_define(i - 540)
                    Else
                        ' Settings inside the skipped gaps produce no line and leave operates
                        ' untouched.
                        Continue For
                    End If


                    ' Case labels are i minus 24, not i itself, so label 37 matches setting i =
                    ' 61. Since i is at most 549, a label can only match when it is 525 or less.
                    ' A value past the end of its option list keeps the plain number built above.
                    Try
                    Select Case i - 24
                        ' A value of 1 at i = 24 (label 0) prints "name=Enable" in English. Any
                        ' value other than 0 or 1 keeps the number built before the Select.
                        Case 0, 5, 7, 12, 16, 20, 29, 33, 36, 40, 44, 56, 75, 83, 86, 89, 92, 95, 98, 102, 106, 110, 116, 125, 129, 137, 147, 150, 153, 157, 183, 186, 189, 193, 219, 222, 225, 229, 254, 260, 266, 272, 278, 285, 292, 299, 306, 313, 320, 327, 328, 382
                            If (InitValue(1) = 0) Then   'Chinese

                                If (IndataConfig(i) = 0) Then
                                    gettext = GetName(i) & "=不使能"
                                ElseIf (IndataConfig(i) = 1) Then
                                    gettext = GetName(i) & "=使能"
                                End If
                            Else
                                If (IndataConfig(i) = 0) Then
                                    gettext = GetName(i) & "=Disable"
                                ElseIf (IndataConfig(i) = 1) Then
                                    gettext = GetName(i) & "=Enable"
                                End If
                            End If


                        ' Label 2 is setting i = 26. Values 0 to 6 each map to one fixed
                        ' combination of frequency, speed and oil pressure; any other value falls
                        ' through with the number unchanged.
                        Case 2

                            If (InitValue(1) = 0) Then   'Chinese
                                Select Case Val(IndataConfig(i))
                                    Case 0
                                        gettext = GetName(i) & "=发电频率"
                                    Case 1
                                        gettext = GetName(i) & "=转速"
                                    Case 2
                                        gettext = GetName(i) & "=发电频率+转速"
                                    Case 3
                                        gettext = GetName(i) & "=机油压力"
                                    Case 4
                                        gettext = GetName(i) & "=发电频率+机油压力"
                                    Case 5
                                        gettext = GetName(i) & "=转速+机油压力"
                                    Case 6
                                        gettext = GetName(i) & "=发电频率+转速+机油压力"
                                End Select
                            Else
                                Select Case Val(IndataConfig(i))
                                    Case 0
                                        gettext = GetName(i) & "=Frequency"
                                    Case 1
                                        gettext = GetName(i) & "=Speed"
                                    Case 2
                                        gettext = GetName(i) & "=Speed+Frequency"
                                    Case 3
                                        gettext = GetName(i) & "=Oil Pressure"
                                    Case 4
                                        gettext = GetName(i) & "=OP+Frequency"
                                    Case 5
                                        gettext = GetName(i) & "=OP+Speed"
                                    Case 6
                                        gettext = GetName(i) & "=OP+Speed+Frequency"
                                End Select
                            End If

                        ' Label 21 is setting i = 45, with 0 and 1 as the only two codes given
                        ' text.
                        Case 21

                            If (InitValue(1) = 0) Then   'Chinese
                                If (IndataConfig(i) = 0) Then
                                    gettext = GetName(i) & "=GOV调速"
                                ElseIf (IndataConfig(i) = 1) Then
                                    gettext = GetName(i) & "=继电器调速"
                                End If
                            Else
                                If (IndataConfig(i) = 0) Then
                                    gettext = GetName(i) & "=GOV Output"
                                ElseIf (IndataConfig(i) = 1) Then
                                    gettext = GetName(i) & "=Relay Output"
                                End If
                            End If
                        ' Label 30 (i = 54) matches but does nothing, so that setting always
                        ' prints its plain number.
                        Case 30

                        Case 37 '语言	
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & Language_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & Language_E(IndataConfig(i))
                            End If

                        Case 39
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & ShangDianModule_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & ShangDianModule_E(IndataConfig(i))
                            End If

                        Case 41
                            If (InitValue(1) = 0) Then
                                gettext = GetName(i) & "=" & Com_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & Com_C(IndataConfig(i))
                            End If
                        ' Settings i = 77, 112, 147 and 182 index the sensor type tables directly
                        ' with the stored value.
                        Case 53, 88, 123, 158
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & SensorType_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & SensorType_E(IndataConfig(i))
                            End If

                        Case 228, 263, 298
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & SensorType_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & SensorType_E(IndataConfig(i))
                            End If

                        ' The unit list depends on the sensor type stored one setting earlier.
                        ' Type 1 selects pressure, type 2 temperature and type 3 percentage. For
                        ' any other type, including 0, the first entry of a fixed list is printed
                        ' whatever this setting holds. For example, i = 78 with IndataConfig(77) =
                        ' 2 prints a Temperature entry.
                        Case 54, 124, 159
                            If (InitValue(1) = 0) Then   'Chinese
                                Select Case IndataConfig(i - 1) - 1
                                    Case 0
                                        gettext = GetName(i) & "=" & Pressure_C(IndataConfig(i))
                                    Case 1
                                        gettext = GetName(i) & "=" & Temperature_C(IndataConfig(i))
                                    Case 2
                                        gettext = GetName(i) & "=" & Percentage_C(IndataConfig(i))
                                    Case Else
                                        gettext = GetName(i) & "=" & Temperature_C(0)
                                End Select
                            Else
                                Select Case IndataConfig(i - 1) - 1
                                    Case 0
                                        gettext = GetName(i) & "=" & Pressure_E(IndataConfig(i))
                                    Case 1
                                        gettext = GetName(i) & "=" & Temperature_E(IndataConfig(i))
                                    Case 2
                                        gettext = GetName(i) & "=" & Percentage_E(IndataConfig(i))
                                    Case Else
                                        gettext = GetName(i) & "=" & Pressure_E(0)
                                End Select
                            End If

                        ' For i = 218 and 288 only two types are mapped: type 1 to pressure and
                        ' type 2 to percentage, with anything else falling to the first entry of a
                        ' fixed list.
                        Case 194, 264
                            If (InitValue(1) = 0) Then   'Chinese
                                Select Case IndataConfig(i - 1) - 1
                                    Case 0
                                        gettext = GetName(i) & "=" & Pressure_C(IndataConfig(i))
                                    Case 1
                                        gettext = GetName(i) & "=" & Percentage_C(IndataConfig(i))
                                    Case Else
                                        gettext = GetName(i) & "=" & Temperature_C(0)
                                End Select
                            Else
                                Select Case IndataConfig(i - 1) - 1
                                    Case 0
                                        gettext = GetName(i) & "=" & Pressure_E(IndataConfig(i))
                                    Case 1
                                        gettext = GetName(i) & "=" & Percentage_E(IndataConfig(i))
                                    Case Else
                                        gettext = GetName(i) & "=" & Pressure_E(0)
                                End Select
                            End If

                        Case 540, 575, 610, 645, 680, 715, 750, 785, 820, 855, 890, 925, 960, 995, 1030, 1065, 1420, 1455, 1490, 1525, 1560, 1595, 1630, 1665, 1700, 1735, 1770, 1805, 1840, 1875, 1910, 1945
                            If (InitValue(1) = 0) Then   'Chinese
                                Select Case IndataConfig(i - 1) - 1
                                    Case 0
                                        gettext = GetName(i) & "=" & Pressure_C(IndataConfig(i))
                                    Case 1
                                        gettext = GetName(i) & "=" & Temperature_C(IndataConfig(i))
                                    Case Else
                                        gettext = GetName(i) & "=" & Temperature_C(0)
                                End Select
                            Else
                                Select Case IndataConfig(i - 1) - 1
                                    Case 0
                                        gettext = GetName(i) & "=" & Pressure_E(IndataConfig(i))
                                    Case 1
                                        gettext = GetName(i) & "=" & Temperature_E(IndataConfig(i))
                                    Case Else
                                        gettext = GetName(i) & "=" & Temperature_E(0)
                                End Select
                            End If

                        ' These None or Warn settings (i = 81, 151, 186, 221, 256, 291, 326) show
                        ' text only for 0 and 1 and otherwise keep the number.
                        Case 57, 127, 162, 197, 232, 267, 302, 543, 578, 613, 648, 683, 718, 753, 788, 823, 858, 893, 928, 963, 998, 1033, 1068, 1423, 1458, 1493, 1528, 1563, 1598, 1633, 1668, 1703, 1738, 1773, 1808, 1843, 1878, 1913, 1948
                            If (InitValue(1) = 0) Then   'Chinese
                                If (IndataConfig(i) = 0) Then
                                    gettext = GetName(i) & "=无动作"
                                ElseIf (IndataConfig(i) = 1) Then
                                    gettext = GetName(i) & "=警告"
                                End If
                            Else
                                If (IndataConfig(i) = 0) Then
                                    gettext = GetName(i) & "=None"
                                ElseIf (IndataConfig(i) = 1) Then
                                    gettext = GetName(i) & "=Warn"
                                End If
                            End If

                        ' From label 333, settings come in blocks of six. The first four use the
                        ' input, input-active, range and action tables, the fifth is printed
                        ' divided by 10 and the sixth is a 0/1 detect flag. For example, labels
                        ' 333 to 338 are settings i = 357 to 362, and each following block starts
                        ' six labels higher.
                        Case 333, 339, 345, 351, 357, 363, 369, 375, 381, 387, 393, 399, 405, 411, 417, 423, 429, 435, 1099, 1105, 1111, 1117, 1123, 1129, 1135, 1141, 1147, 1153, 1159, 1165, 1171, 1177, 1183, 1189, 1979, 1985, 1991, 1997, 2003, 2009, 2015, 2021, 2027, 2033, 2039, 2045, 2051, 2057, 2063, 2069
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & Input_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & Input_E(IndataConfig(i))
                            End If

                        Case 334, 340, 346, 352, 358, 364, 370, 376, 388, 394, 400, 406, 412, 418, 424, 430, 436, 1100, 1106, 1112, 1118, 1124, 1130, 1136, 1142, 1148, 1154, 1160, 1166, 1172, 1178, 1184, 1190, 1980, 1986, 1992, 1998, 2004, 2010, 2016, 2022, 2028, 2034, 2040, 2046, 2052, 2058, 2064, 2070
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & InputAv_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & InputAv_E(IndataConfig(i))
                            End If

                        Case 335, 341, 347, 353, 359, 365, 371, 377, 383, 389, 395, 401, 407, 413, 419, 425, 431, 437, 1101, 1107, 1113, 1119, 1125, 1131, 1137, 1143, 1149, 1155, 1161, 1167, 1173, 1179, 1185, 1191, 1981, 1987, 1993, 1999, 2005, 2011, 2017, 2023, 2029, 2035, 2041, 2047, 2053, 2059, 2065, 2071
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & InputRanage_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & InputRanage_E(IndataConfig(i))
                            End If

                        Case 336, 342, 348, 354, 360, 366, 372, 378, 384, 390, 396, 402, 408, 414, 420, 426, 432, 438, 1102, 1108, 1114, 1120, 1126, 1132, 1138, 1144, 1150, 1156, 1162, 1168, 1174, 1180, 1186, 1192, 1982, 1988, 1994, 2000, 2006, 2012, 2018, 2024, 2030, 2036, 2042, 2048, 2054, 2060, 2066, 2072
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & Action_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & Action_E(IndataConfig(i))
                            End If


                        ' Beyond the six-wide blocks, this list also holds the seventh member of
                        ' each seven-wide output block, starting at label 447 (i = 471).
                        Case 338, 344, 350, 356, 362, 368, 374, 380, 386, 392, 398, 404, 410, 416, 422, 428, 434, 440, 447, 454, 461, 468, 475, 482, 489, 496, 503, 510, 517, 524, 531, 538, 1104, 1110, 1116, 1122, 1128, 1134, 1140, 1146, 1152, 1158, 1164, 1170, 1176, 1182, 1188, 1194, 1201, 1208, 1215, 1222, 1229, 1236, 1243, 1250, 1257, 1264, 1271, 1278, 1285, 1292, 1299, 1306, 1984, 1990, 1996, 2002, 2008, 2014, 2020, 2026, 2032, 2038, 2044, 2050, 2056, 2062, 2068, 2074, 2081, 2088, 2095, 2102, 2109, 2116, 2123, 2130, 2137, 2144, 2151, 2158, 2165, 2172, 2179, 2186
                            If (InitValue(1) = 0) Then   'Chinese
                                If (IndataConfig(i) = 0) Then
                                    gettext = GetName(i) & "=不检测"
                                ElseIf (IndataConfig(i) = 1) Then
                                    gettext = GetName(i) & "=检测"
                                End If
                            Else
                                If (IndataConfig(i) = 0) Then
                                    gettext = GetName(i) & "=UnEnable"
                                ElseIf (IndataConfig(i) = 1) Then
                                    gettext = GetName(i) & "=Enable"
                                End If
                            End If

                        ' From label 441, settings come in blocks of seven. The first four use the
                        ' output, output-active, key output and engine state tables, the fifth is
                        ' divided by 10, the sixth matches no case and prints its plain number,
                        ' and the seventh is a detect flag. For example, label 446 is i = 470.
                        Case 441, 448, 455, 462, 469, 476, 483, 490, 497, 504, 511, 518, 525, 532, 1195, 1202, 1209, 1216, 1223, 1230, 1237, 1244, 1251, 1258, 1265, 1272, 1279, 1286, 1293, 1300, 1307, 1314, 1321, 1328, 1335, 1342, 1349, 1356, 1363, 1370, 1377, 1384, 1391, 1398, 1405, 1412, 2075, 2082, 2089, 2096, 2103, 2110, 2117, 2124, 2131, 2138, 2145, 2152, 2159, 2166, 2173, 2180, 2187, 2194, 2201, 2208, 2215, 2222, 2229, 2236, 2243, 2250, 2257, 2264, 2271, 2278, 2285, 2292
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & Output_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & Output_E(IndataConfig(i))
                            End If

                        Case 442, 449, 456, 463, 470, 477, 484, 491, 498, 505, 512, 519, 526, 533, 1196, 1203, 1210, 1217, 1224, 1231, 1238, 1245, 1252, 1259, 1266, 1273, 1280, 1287, 1294, 1301, 1308, 1315, 1322, 1329, 1336, 1343, 1350, 1357, 1364, 1371, 1378, 1385, 1392, 1399, 1406, 1413, 2076, 2083, 2090, 2097, 2104, 2111, 2118, 2125, 2132, 2139, 2146, 2153, 2160, 2167, 2174, 2181, 2188, 2195, 2202, 2209, 2216, 2223, 2230, 2237, 2244, 2251, 2258, 2265, 2272, 2279, 2286, 2293
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & OutputAv_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & OutputAv_E(IndataConfig(i))
                            End If

                        Case 443, 450, 457, 464, 471, 478, 485, 492, 499, 506, 513, 520, 527, 534, 1197, 1204, 1211, 1218, 1225, 1232, 1239, 1246, 1253, 1260, 1267, 1274, 1281, 1288, 1295, 1302, 1309, 1316, 1323, 1330, 1337, 1344, 1351, 1358, 1365, 1372, 1379, 1386, 1393, 1400, 1407, 1414, 2077, 2084, 2091, 2098, 2105, 2112, 2119, 2126, 2133, 2140, 2147, 2154, 2161, 2168, 2175, 2182, 2189, 2196, 2203, 2210, 2217, 2224, 2231, 2238, 2245, 2252, 2259, 2266, 2273, 2280, 2287, 2294
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & Key_Output_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & Key_Output_E(IndataConfig(i))
                            End If

                        Case 444, 451, 458, 465, 472, 479, 486, 493, 500, 507, 514, 521, 528, 535, 1198, 1205, 1212, 1219, 1226, 1233, 1240, 1247, 1254, 1261, 1268, 1275, 1282, 1289, 1296, 1303, 1310, 1317, 1324, 1331, 1338, 1345, 1352, 1359, 1366, 1373, 1380, 1387, 1394, 1401, 1408, 1415, 2078, 2085, 2092, 2099, 2106, 2113, 2120, 2127, 2134, 2141, 2148, 2155, 2162, 2169, 2176, 2183, 2190, 2197, 2204, 2211, 2218, 2225, 2232, 2239, 2246, 2253, 2260, 2267, 2274, 2281, 2288, 2295
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & EngState_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & EngState_E(IndataConfig(i))
                            End If

                        Case 1313, 1320, 1327, 1334, 1341, 1348, 1355, 1362, 1369, 1376, 1383, 1390, 1397, 1404, 1411, 1418, 2193, 2200, 2207, 2214, 2221, 2228, 2235, 2242, 2249, 2256, 2263, 2270, 2277, 2284, 2291, 2298
                            If (InitValue(1) = 0) Then   'Chinese
                                gettext = GetName(i) & "=" & LED_C(IndataConfig(i))
                            Else
                                gettext = GetName(i) & "=" & LED_E(IndataConfig(i))
                            End If


                        ' The stored value is divided by 10 with one decimal, so 25 prints "2.5".
                        ' This uses the raw IndataConfig value, not the Common.Cint16 form applied
                        ' above, so a stored value of 32768 or more prints as a large positive
                        ' figure here.
                        Case 14, 25, 26, 337, 343, 349, 355, 361, 367, 373, 379, 385, 391, 397, 403, 409, 415, 421, 427, 433, 439, 445, 452, 459, 466, 473, 480, 487, 494, 501, 508, 515, 522, 529, 536, 1103, 1109, 1115, 1121, 1127, 1133, 1139, 1145, 1151, 1157, 1163, 1169, 1175, 1181, 1187, 1193, 1199, 1206, 1213, 1220, 1227, 1234, 1241, 1248, 1255, 1262, 1269, 1276, 1283, 1290, 1297, 1304, 1311, 1318, 1325, 1332, 1339, 1346, 1353, 1360, 1367, 1374, 1381, 1388, 1395, 1402, 1409, 1416, 1983, 1989, 1995, 2001, 2007, 2013, 2019, 2025, 2031, 2037, 2043, 2049, 2055, 2061, 2067, 2073, 2079, 2086, 2093, 2100, 2107, 2114, 2121, 2128, 2135, 2142, 2149, 2156, 2163, 2170, 2177, 2184, 2191, 2198, 2205, 2212, 2219, 2226, 2233, 2240, 2247, 2254, 2261, 2268, 2275, 2282, 2289, 2296

                            gettext = GetName(i) & "=" & Format(IndataConfig(i) / 10, "0.0")

                    End Select
                    Catch ex As IndexOutOfRangeException
                    End Try

                    ' gettext is assigned on every path that reaches this line, so a value that no
                    ' branch rewrites still lands in its slot as the number or text built before
                    ' the Select.
                    operates(j) = gettext

                Next
            End If


            ' VB Print adds no line break of its own, so one is appended to each entry except one
            ' in the top slot. Since the loop above never fills slot 1850, every written line ends
            ' with a break.
            For i = 0 To operates.GetUpperBound(0)
                If operates(i) Is Nothing Then
                ElseIf i = operates.GetUpperBound(0) Then
                    Print(fp, operates(i))
                Else
                    Print(fp, operates(i) & vbNewLine)
                End If

            Next

            ' The file is closed before any printer object is created, so the listing on disk is
            ' complete before page setup and preview start.
            FileClose(fp)

        Catch ex As Exception
            ' A failure while reading settings or writing the file closes the file number, reports
            ' the error and stops; no dialog is shown. The partly written file is left where it
            ' was.
            ErrorInfo = ex
            FileClose(fp)
            MsgBox(Common.Info(info_Text.打印发生错误))
            Exit Sub
        End Try

        '配置打印机
        Try
            ' The font is disposed on both the cancel path and the normal path after the preview.
            printFont = New Font("Arial", 10)        '配置打印字体
            pd = New PrintDocument                   '装入打印文件
            AddHandler pd.PrintPage, AddressOf pd_PrintPage '将打印函数注册到.net framework中
            ' PageNum starts at 0 for each print run, and the catch below treats a nonzero value
            ' as meaning streamToPrint was opened.
            PageNum = 0

            ' The document name, which print dialogs and spoolers can show, is set only for
            ' ALC404; other types keep the PrintDocument default.
            If InitValue(0) = "ALC404" Then
                If (InitValue(1) = 0) Then
                    pd.DocumentName = "ALC404模块配置清单"
                Else
                    pd.DocumentName = "ALC404 Configuration"
                End If

            End If

            Dim psd As New PageSetupDialog '设置一个页面设置对话框，这个对话框用于选择页边距的大小等内容
            psd.Document = pd
            ' Once Document is set, PageSettings is the document's default page settings, so this
            ' top margin of 150 hundredths of an inch (1.5 inches) carries into the preview and
            ' print.
            psd.PageSettings.Margins.Top = 150

            ' The preview renders pages by raising PrintPage on pd, so pd_PrintPage runs inside
            ' ShowDialog here. The same happens again if the user prints from the preview window.
            If psd.ShowDialog() = DialogResult.OK Then
                Dim ppvw As New PrintPreviewDialog() '实例化一个打印预览对话框
                ppvw.Document = pd
                ppvw.ShowDialog()
                ppvw.Dispose()
            Else
                ' Cancelling page setup skips the preview, so streamToPrint is not closed on this
                ' path.
                psd.Dispose()
                printFont.Dispose()
                Exit Sub
            End If
            psd.Dispose()

            ' This runs only after the preview dialog has been closed.
            streamToPrint.Close() '关闭流
            printFont.Dispose()

        Catch ex As Exception
            ErrorInfo = ex
            ' The stream is closed only when at least one page was produced; after that, the same
            ' error message as the file stage is shown.
            If PageNum <> 0 Then
                streamToPrint.Close()
            End If
            MsgBox(Common.Info(info_Text.打印发生错误))
            Exit Sub
        End Try
    End Sub


#End Region    '打印按钮单击事件


#End Region    'printbutton

#Region "Printframe"

#End Region

End Class
