''' <summary>
''' Holds the fixed text tables for a generator-set controller configuration program. Each
''' selectable option, state, alarm and message label is a public string array, usually in a
''' simplified Chinese (_C) and an English (_E) form, and sometimes also a traditional Chinese (_TW)
''' form. Arrays that share a stem are parallel, so one zero-based index picks the same item in
''' every language, and many labels carry that index as a numeric prefix. The info_Text enum names
''' the positions in the message arrays, and two small structures plus one shared Curve value
''' describe curve points. Everything is public module state with no methods, so any code can read
''' or overwrite these arrays and the change is seen program-wide.
''' </summary>
Module ParaSet

    ''' <summary>
    ''' Five supply wiring choices. Indexes 0 to 3 match AC_System_C one for one, and index 4 (DC
    ''' supply) exists only in this list and its English twin.
    ''' </summary>
    Public MainsType_C() As String = { _
    "三相四线(3P4W)", _
    "三相三线(3P3W)", _
    "单相(1P2W)", _
    "两相三线(2P3W)", _
    "直流供电"}
    ''' <summary>
    ''' English twin of MainsType_C, so element n names the same wiring as element n there; for
    ''' example, index 2 is single phase, two wire in both.
    ''' </summary>
    Public MainsType_E() As String = { _
    "3 phase,4 wire(3P4W)", _
    "3 phase,3 wire(3P3W)", _
    "Single phase,2 wire(1P2W)", _
    "2 phase,3 wire(2P3W)", _
    "DC Power"}


    ''' <summary>
    ''' The same first four entries as MainsType_C, without the DC entry. An index of 4 that is
    ''' valid in the mains list is out of range here and would raise IndexOutOfRangeException.
    ''' </summary>
    Public AC_System_C() As String = { _
    "三相四线(3P4W)", _
    "三相三线(3P3W)", _
    "单相(1P2W)", _
    "两相三线(2P3W)"}
    ''' <summary>
    ''' English twin of AC_System_C with the same four positions.
    ''' </summary>
    Public AC_System_E() As String = { _
    "3 phase,4 wire(3P4W)", _
    "3 phase,3 wire(3P3W)", _
    "Single phase,2 wire(1P2W)", _
    "2 phase,3 wire(2P3W)"}
    ''' <summary>
    ''' Forty engine choices whose text prefixes run from 00 to 39, and each prefix equals the array
    ''' index, so code 07 reads element 7. Reserved slots are kept as placeholders so that every
    ''' later entry keeps its number; removing one would shift every code after it by one.
    ''' </summary>
    Public EngineType_C() As String = {"00 普通机组" _
                                       , "01 通用J1939机组" _
                                       , "02 Cummins ISB" _
                                       , "03 Cummins-CM850" _
                                       , "04 保留" _
                                       , "05 保留" _
                                       , "06 保留" _
                                       , "07 Cummins-QSX15-CM570" _
                                       , "08 Cummins-CM850-PCC13X" _
                                       , "09 Cummins-QSZ13" _
                                       , "10 Perkins" _
                                       , "11 Perkins-1100" _
                                       , "12 保留" _
                                       , "13 保留" _
                                       , "14 Volvo" _
                                       , "15 Volvo-EMS2" _
                                       , "16 Volvo-EMS2b" _
                                       , "17 VolvoEDC4" _
                                       , "18 保留" _
                                       , "19 保留" _
                                       , "20 Scania" _
                                       , "21 Scania-kw2000" _
                                       , "22 Scania-kw2k-coo" _
                                       , "23 保留" _
                                       , "24 HANGINE-DV210" _
                                       , "25 John Deere" _
                                       , "26 mtu-ADEC" _
                                       , "27 mtu-ADEC-SAM" _
                                       , "28 HATZ-E1" _
                                       , "29 保留" _
                                       , "30 保留" _
                                       , "31 保留" _
                                       , "32 BOSCH" _
                                       , "33 保留" _
                                       , "34 GTSC1" _
                                       , "35 MTSC1" _
                                       , "36 BOSCH_YUCHAI" _
                                       , "37 BOSCH_WeiChai" _
                                       , "38 保留" _
                                       , "39 保留" _
                                       }
    ''' <summary>
    ''' Aligned entry for entry with EngineType_C. Only the generic and reserved labels are
    ''' translated; the named entries are the same text in both lists.
    ''' </summary>
    Public EngineType_E() As String = {"00 Conventional Engine" _
                                       , "01 General J1939" _
                                       , "02 Cummins ISB" _
                                       , "03 Cummins-CM850" _
                                       , "04 Reserved" _
                                       , "05 Reserved" _
                                       , "06 Reserved" _
                                       , "07 Cummins-QSX15-CM570" _
                                       , "08 Cummins-CM850-PCC13X" _
                                       , "09 Cummins-QSZ13" _
                                       , "10 Perkins" _
                                       , "11 Perkins-1100" _
                                       , "12 Reserved" _
                                       , "13 Reserved" _
                                       , "14 Volvo" _
                                       , "15 Volvo-EMS2" _
                                       , "16 Volvo-EMS2b" _
                                       , "17 VolvoEDC4" _
                                       , "18 Reserved" _
                                       , "19 Reserved" _
                                       , "20 Scania" _
                                       , "21 Scania-kw2000" _
                                       , "22 Scania-kw2k-coo" _
                                       , "23 Reserved" _
                                       , "24 HANGINE-DV210" _
                                       , "25 John Deere" _
                                       , "26 mtu-ADEC" _
                                       , "27 mtu-ADEC-SAM" _
                                       , "28 HATZ-E1" _
                                       , "29 Reserved" _
                                       , "30 Reserved" _
                                       , "31 Reserved" _
                                       , "32 BOSCH" _
                                       , "33 Reserved" _
                                       , "34 GTSC1" _
                                       , "35 MTSC1" _
                                       , "36 BOSCH_YUCHAI" _
                                       , "37 BOSCH_WeiChai" _
                                       , "38 Reserved" _
                                       , "39 Reserved" _
                                       }


    ''' <summary>
    ''' Four fault responses, ordered as the labels read from mildest (0, indication only) to
    ''' strongest (3, trip and stop).
    ''' </summary>
    Public Action_C() As String = {"指示", "警告", "报警停机", "跳闸停机"}
    ''' <summary>
    ''' English wording at the same four positions; index 2 is the shutdown response in both lists.
    ''' </summary>
    Public Action_E() As String = {"Indication", "Warn", "Shutdown", "Trip And Stop"}
    ''' <summary>
    ''' Light fault responses. Unlike Action_C, index 0 here means no action at all and index 3 is
    ''' the smart action, so an index cannot be carried from one list to the other.
    ''' </summary>
    Public LightFaultAction_C() As String = {"无动作", "警告", "报警停机", "智能动作"}
    ''' <summary>
    ''' English twin of LightFaultAction_C with the same order.
    ''' </summary>
    Public LightFaultAction_E() As String = {"No Action", "Warn", "Shutdown", "Smart Action"}
    ''' <summary>
    ''' Six power-up modes, including an SMS-started mode at index 3 that ALC404_PowerMode_C does
    ''' not have. Indexes 0 to 2 agree across the two lists, but from 3 onward they are off by one:
    ''' sunrise/sunset is 4 here and 3 there.
    ''' </summary>
    Public ShangDianModule_C() As String = {"停机模式", _
                                            "手动模式", _
                                            "自动定时开机模式", _
                                            "自动短信开机模式", _
                                            "自动日出日落开机模式", _
                                            "自动远程开机模式"}
    ''' <summary>
    ''' English twin of ShangDianModule_C; position n names the same mode in both lists.
    ''' </summary>
    Public ShangDianModule_E() As String = {"Stop Mode", _
                                            "Manual Mode", _
                                            " Auto Timer Mode", _
                                            "Auto SMS Mode", _
                                            "Auto SunRise/Set Mode", _
                                            "Auto Remote Mode"}
    ''' <summary>
    ''' Five power modes with no SMS entry, so remote start sits at index 4, not 5 as in
    ''' ShangDianModule_C.
    ''' </summary>
    Public ALC404_PowerMode_C() As String = {"停机模式", _
                                            "手动模式", _
                                            "定时开机模式", _
                                            "日出日落开机模式", _
                                            "远程开机模式"}
    ''' <summary>
    ''' English twin of ALC404_PowerMode_C at the same five positions.
    ''' </summary>
    Public ALC404_PowerMode_E() As String = {"Stop Mode", _
                                            "Manual Mode", _
                                            "Auto Timer Mode", _
                                            "SunRise/Set Mode", _
                                            "Auto Remote Mode"}
    ''' <summary>
    ''' Two operating modes at indexes 0 and 1, kept in the same order in JianShiModule_E.
    ''' </summary>
    Public JianShiModule_C() As String = {"监控模式", "监视模式"}
    Public JianShiModule_E() As String = {"Monitor  Mode", "Watch Mode"}
    ''' <summary>
    ''' Three indicator colours in the order red, green, yellow; LED_E uses the same order.
    ''' </summary>
    Public LED_C() As String = {"红灯", "绿灯", "黄灯"}
    Public LED_E() As String = {"Red LED", "Green LED", "Yellow LED"}
    ''' <summary>
    ''' Three numeric choices with no English twin, because the digits read the same in both
    ''' languages. Each label is one more than its index, so index 0 shows "1".
    ''' </summary>
    Public SPN_C() As String = {"1", "2", "3"}
    ''' <summary>
    ''' Index 0 is simplified Chinese and index 1 is English in both language lists; Language_E only
    ''' rewords the first entry.
    ''' </summary>
    Public Language_C() As String = {"简体中文", "English"}
    Public Language_E() As String = {"Simplified Chinese", "English"}
    ''' <summary>
    ''' Serial baud-rate choices as text in ascending order, shared by both languages. Each label is
    ''' the rate itself and the index is only its position, so index 2 shows 9600.
    ''' </summary>
    Public Com_C() As String = {"2400", "4800", "9600", "19200", "38400"}
    ''' <summary>
    ''' Two delay kinds: definite-time at index 0 and inverse-time at index 1.
    ''' </summary>
    Public DelayType_C() As String = {"定时限延时", "反时限延时"}
    ''' <summary>
    ''' English entries at the same two positions as DelayType_C, worded differently.
    ''' </summary>
    Public DelayType_E() As String = {"Unchange", "Multiply"}
    ''' <summary>
    ''' Index 0 means running without load and index 1 running with load; DaiZai_E keeps the same
    ''' order.
    ''' </summary>
    Public DaiZai_C() As String = {"不带载", "带载"}
    Public DaiZai_E() As String = {"Not-Load", "Load"}
    ''' <summary>
    ''' Four repeat periods: daily, weekly, monthly and a custom set of weekdays.
    ''' Timer_Mode_Select_C holds exactly the same entries, so an index reads the same period from
    ''' either list.
    ''' </summary>
    Public Cycle_C() As String = {"每天", "每周", "每月", "自定义星期"}
    Public Cycle_E() As String = {"Daily", "Weekly", "Monthly", "Custom Week"}
    ''' <summary>
    ''' Same content as Cycle_C but a separate array, so an edit to one list does not change the
    ''' other.
    ''' </summary>
    Public Timer_Mode_Select_C() As String = {"每天", "每周", "每月", "自定义星期"}
    Public Timer_Mode_Select_E() As String = {"Daily", "Weekly", "Monthly", "Custom Week"}
    ''' <summary>
    ''' Four roles for a light input. The invalid choice sits at index 2, between the control and
    ''' absolute-control roles, so this order differs from the feedback, control and
    ''' absolute-control blocks in Input_C.
    ''' </summary>
    Public LInput_Select_C() As String = {"灯反馈输入", "灯控制输入", "无效", "灯绝对控制输入"}
    Public LInput_Select_E() As String = {"Feedback input", "Control input", "Invalid", "Absolute Control input"}
    ''' <summary>
    ''' Scope of the low-battery start: 0 disabled, 1 in auto mode only, 2 in manual mode only, 3 in
    ''' both. Entry 3 covers what 1 and 2 cover together.
    ''' </summary>
    Public UBattery_Start_C() As String = {"无效", "自动模式下有效", "手动模式下有效", "手自动模式下有效"}
    Public UBattery_Start_E() As String = {"Invalid", "Auto Mode Active", "Manual Mode Active", "Auto And Manual Mode Active"}
    ''' <summary>
    ''' Seven days starting with Sunday at index 0. This matches System.DayOfWeek numbering (Sunday
    ''' = 0), so CInt of a DayOfWeek value indexes this array and Week_E directly.
    ''' </summary>
    Public Week_C() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public Week_E() As String = {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}
    ''' <summary>
    ''' Sixty input functions whose text prefixes run from 00 to 59, each equal to its array index;
    ''' index 23 is the emergency stop input. Light inputs come in blocks of four for lights 1# to
    ''' 4#: feedback at 08–11, control at 13–16 and absolute control at 18–21. Reserved slots
    ''' separate the blocks, so light n in a block is at the block start plus n − 1.
    ''' </summary>
    Public Input_C() As String = { _
    "00 未使用", _
    "01 用户自定义", _
    "02 报警静音", _
    "03 报警复位", _
    "04 远程开机输入", _
    "05 面板灯测试", _
    "06 面板按键禁止", _
    "07 保留", _
    "08 1#灯反馈输入", _
    "09 2#灯反馈输入", _
    "10 3#灯反馈输入", _
    "11 4#灯反馈输入", _
    "12 保留", _
    "13 1#灯控制输入", _
    "14 2#灯控制输入", _
    "15 3#灯控制输入", _
    "16 4#灯控制输入", _
    "17 保留", _
    "18 1#灯绝对控制输入", _
    "19 2#灯绝对控制输入", _
    "20 3#灯绝对控制输入", _
    "21 4#灯绝对控制输入", _
    "22 仪表模式", _
    "23 紧急停机输入", _
    "24 保留", _
    "25 温度高停机输入", _
    "26 油压低停机输入", _
    "27 燃油位低停机输入", _
    "28 冷却液液位低停机", _
    "29 油压开路停机输入", _
    "30 温度开路停机输入", _
    "31 保留", _
    "32 保留", _
    "33 保留", _
    "34 保留", _
    "35 保留", _
    "36 保留", _
    "37 保留", _
    "38 保留", _
    "39 温度高警告输入", _
    "40 油压低警告输入", _
    "41 燃油液位低警告输入", _
    "42 冷却液液位低警告", _
    "43 箱温高警告输入", _
    "44 保留", _
    "45 保留", _
    "46 保留", _
    "47 保留", _
    "48 保留", _
    "49 外部充电器充电失败", _
    "50 怠速输入", _
    "51 升速脉冲输入(ECU)", _
    "52 降速脉冲输入(ECU)", _
    "53 回怠速脉冲输入(ECU)", _
    "54 60Hz选择(ECU)", _
    "55 保留", _
    "56 保留", _
    "57 保留", _
    "58 保留", _
    "59 市电供电有效输入"}

    ''' <summary>
    ''' English twin of Input_C with the same sixty positions; for example, index 59 is the mains
    ''' supply input in both lists.
    ''' </summary>
    Public Input_E() As String = { _
    "00 Not Used", _
    "01 User Configured", _
    "02 Alarm Mute", _
    "03 Alarm Reset", _
    "04 Remote Start", _
    "05 Lamp Test", _
    "06 Panel Lock", _
    "07 Reserved", _
    "08 1#Light Feedback In", _
    "09 2#Light Feedback In", _
    "10 3#Light Feedback In", _
    "11 4#Light Feedback In", _
    "12 Reserved", _
    "13 1#Light Control In", _
    "14 2#Light Control In", _
    "15 3#Light Control In", _
    "16 4#Light Control In", _
    "17 Reserved", _
    "18 1#Light Major Control In", _
    "19 2#Light Major Control In", _
    "20 3#Light Major Control In", _
    "21 4#Light Major Control In", _
    "22 Instrument Mode", _
    "23 Emergency Stop In", _
    "24 Reserved", _
    "25 High Temperature Shutdown", _
    "26 Low Oil Press Shutdown", _
    "27 Low Fuel Level Shutdown", _
    "28 Low Coolant Level Shutdown", _
    "29 Oil Press Open Shutdown", _
    "30 Temperature Open Shutdown", _
    "31 Reserved", _
    "32 Reserved", _
    "33 Reserved", _
    "34 Reserved", _
    "35 Reserved", _
    "36 Reserved", _
    "37 Reserved", _
    "38 Reserved", _
    "39 High Temperature Warn", _
    "40 Low Oil Press Warn", _
    "41 Low Fuel Level Warn", _
    "42 Low Coolant Level Warn", _
    "43 High Canopy Temp. Warn", _
    "44 Reserved", _
    "45 Reserved", _
    "46 Reserved", _
    "47 Reserved", _
    "48 Reserved", _
    "49 External Charge Fail In", _
    "50 Idle Speed Active", _
    "51 Rise Speed Pulse In(ECU)", _
    "52 Drop Speed Pulse In(ECU)", _
    "53 Idle Pulse In(ECU)", _
    "54 60Hz Active(ECU)", _
    "55 Reserved", _
    "56 Reserved", _
    "57 Reserved", _
    "58 Reserved", _
    "59 Mains Supply Active"}

    ''' <summary>
    ''' Eleven meanings for a user input. The labels carry no number, so the index is positional
    ''' only, running from user configured at 0 to half fuel level at 10.
    ''' </summary>
    Public Input_define_C() As String = {"用户自定义", "水温高输入", "油压低输入", "油温高输入", "箱温高输入", "水位低输入", "油位低输入", "超速输入", "外部报警输入", "电流过流输入", "半油位输入"}
    ''' <summary>
    ''' English twin of Input_define_C with the same eleven positions.
    ''' </summary>
    Public Input_define_E() As String = {"User Configured", "High water temperature", "Low oil pressure", "High oil temperature", "High canopy temperature", "Low water level", "Low oil level", "Overspeed input", "Auxiliary input", "Over current input", "Half Oil level"}
    ''' <summary>
    ''' Active level of a digital input: index 0 is active when the contact closes and index 1 is
    ''' active when it opens.
    ''' </summary>
    Public InputAv_C() As String = {"闭合有效", "断开有效"}
    Public InputAv_E() As String = {"Close Activate", "Open Activate"}
    ''' <summary>
    ''' When an input is monitored: 0 never, 1 always, 2 from the start of cranking, 3 after the
    ''' safety delay. InputRanage_E keeps this order.
    ''' </summary>
    Public InputRanage_C() As String = {"无效", "一直有效", "起动开始有效", "安全延时后有效"}
    Public InputRanage_E() As String = {"Never", "Always", "From Crank", "From Safety on"}
    ''' <summary>
    ''' Output contact form: index 0 is normally open and index 1 normally closed. The English words
    ''' in OutputAv_E are shorter but keep those positions.
    ''' </summary>
    Public OutputAv_C() As String = {"常开输出", "常闭输出"}
    Public OutputAv_E() As String = {"Open", "Close"}
    ''' <summary>
    ''' 120 output functions whose three-digit prefixes run from 000 to 119, each equal to its array
    ''' index. Each of sensors 1 to 3 has a block of five (open warn, high warn, low warn, high
    ''' shutdown, low shutdown) starting at 089, 094 and 099, so sensor n's block starts at 089 + 5
    ''' × (n − 1). The sensor open shutdowns are separate, at 110 to 112.
    ''' </summary>
    Public Output_C() As String = { _
"000 未使用", _
"001 风门控制", _
"002 音响报警", _
"003 电池电压过高", _
"004 电池电压过低", _
"005 油压低警告", _
"006 油压低停机", _
"007 油压开路停机", _
"008 起动继电器输出", _
"009 燃油继电器输出", _
"010 自动开机有效", _
"011 充电失败", _
"012 保留", _
"013 保留", _
"014 保留", _
"015 保留", _
"016 公共欠频过频停机报警", _
"017 公共欠频过频警告报警", _
"018 公共欠压过压停机报警", _
"019 公共欠压过压警告报警", _
"020 公共报警", _
"021 公共跳闸停机报警", _
"022 公共停机报警", _
"023 公共警告报警", _
"024 温度高警告", _
"025 温度高停机报警", _
"026 温度开路停机报警", _
"027 保留", _
"028 输入口1有效", _
"029 输入口2有效", _
"030 输入口3有效", _
"031 输入口4有效", _
"032 输入口5有效", _
"033 保留", _
"034 紧急停机报警", _
"035 得电停机输出", _
"036 起动失败报警", _
"037 燃油泵控制", _
"038 发电有效", _
"039 发电过频警告", _
"040 发电过频停机报警", _
"041 发电过压警告", _
"042 发电过压停机", _
"043 发电欠频警告", _
"044 发电欠频停机", _
"045 发电欠压警告", _
"046 发电欠压停机", _
"047 百叶窗控制", _
"048 低燃油位", _
"049 速度信号丢失", _
"050 ECU 停机", _
"051 ECU 电源", _
"052 ECU 警告报警", _
"053 ECU 报警停机", _
"054 ECU 通信失败停机", _
"055 ECU冷却液温度高警告", _
"056 ECU冷却液温度高停机", _
"057 ECU机油压力低警告", _
"058 ECU机油压力低停机", _
"059 保留", _
"060 保留", _
"061 过流警告", _
"062 过流停机", _
"063 过流跳闸停机", _
"064 超速警告", _
"065 超速停机报警", _
"066 预热到起动开始", _
"067 预热到起动结束", _
"068 预热到暖机结束", _
"069 预热到安全运行结束", _
"070 散热延时正在进行", _
"071 保留", _
"072 系统在自动模式", _
"073 系统在手动模式", _
"074 系统在停机模式", _
"075 欠速警告", _
"076 欠速停机", _
"077 保留", _
"078 怠速/高速控制", _
"079 预供油输出", _
"080 升速输出", _
"081 充磁输出", _
"082 降速输出", _
"083 机油预润滑输出", _
"084 保留", _
"085 闪光灯输出", _
"086 声音警告输出", _
"087 遥控输出口", _
"088 保留", _
"089 传感器1开路警告", _
"090 传感器1高警告", _
"091 传感器1低警告", _
"092 传感器1高停机", _
"093 传感器1低停机", _
"094 传感器2开路警告", _
"095 传感器2高警告", _
"096 传感器2低警告", _
"097 传感器2高停机", _
"098 传感器2低停机", _
"099 传感器3开路警告", _
"100 传感器3高警告", _
"101 传感器3低警告", _
"102 传感器3高停机", _
"103 传感器3低停机", _
"104 升速脉冲输出", _
"105 降速脉冲输出", _
"106 1#灯输出", _
"107 2#灯输出", _
"108 3#灯输出", _
"109 4#灯输出", _
"110 传感器1开路停机", _
"111 传感器2开路停机", _
"112 传感器3开路停机", _
"113 保留", _
"114 市电正常", _
"115 市电异常", _
"116 市电过频", _
"117 市电欠频", _
"118 市电过压", _
"119 市电欠压"}
    ''' <summary>
    ''' Aligned entry for entry with Output_C. In both lists, lights 1# to 4# are at 106 to 109 and
    ''' the mains states are at 114 to 119.
    ''' </summary>
    Public Output_E() As String = { _
    "000 Not Used", _
    "001 Air Flap Relay", _
    "002 Audible Alarm", _
    "003 Battery High Voltage", _
    "004 Battery Low Voltage", _
    "005 Low Oil Pressure Warn", _
    "006 Low Oil Pressure Shutdown", _
    "007 Oil Pressure Open Shutdown", _
    "008 Start Relay Output", _
    "009 Fuel Relay output", _
    "010 Calling For Scheduled Run", _
    "011 Charging Alternator Failure", _
    "012 Reserved", _
    "013 Reserved", _
    "014 Reserved", _
    "015 Reserved", _
    "016 Common Under Freq. Shutdown", _
    "017 Common Under Frequency Warn", _
    "018 Common Under Voltage Shutdown", _
    "019 Common Under Voltage Warn", _
    "020 Common Alarm", _
    "021 Common Trip And Stop Alarm", _
    "022 Common Shutdown Alarm", _
    "023 Common Warn Alarm", _
    "024 High Temperature Warn", _
    "025 High Temperature Shutdown", _
    "026 Temperature Sensor Open Shutdown", _
    "027 Reserved", _
    "028 Digital Input 1 Active", _
    "029 Digital Input 2 Active", _
    "030 Digital Input 3 Active", _
    "031 Digital Input 4 Active", _
    "032 Digital Input 5 Active", _
    "033 Reserved", _
    "034 Emergency Stop", _
    "035 Energise To Stop", _
    "036 Fail To Start", _
    "037 Fuel Pump Control", _
    "038 Generator Available", _
    "039 Generator Over Frequency Warn", _
    "040 Generator Over Freq. Shutdown", _
    "041 Generator Over Voltage Warn", _
    "042 Generator Over Voltage Shutdown", _
    "043 Generator Under Frequency Warn", _
    "044 Generator Under Freq. Shutdown", _
    "045 Generator Under Voltage Warn", _
    "046 Generator Under Voltage Shutdown", _
    "047 Louvre Control", _
    "048 Low Fuel Level", _
    "049 Loss Of Speed", _
    "050 ECU Stop", _
    "051 ECU Power", _
    "052 ECU Warn", _
    "053 ECU Shutdown", _
    "054 ECU Communication Fail Shutdown", _
    "055 ECU High Coolant Temp. Warn", _
    "056 ECU High Coolant Temp. Shutdown", _
    "057 ECU Low Oil Pressure Warn", _
    "058 ECU Low Oil Pressure Shutdown", _
    "059 Reserved", _
    "060 Reserved", _
    "061 Over Current Warn", _
    "062 Over Current Shutdown", _
    "063 Over Current Trip And Stop", _
    "064 Over Speed Warn", _
    "065 Over Speed Shutdown", _
    "066 Preheat (During pre-heat timer)", _
    "067 Preheat (Until end of crank)", _
    "068 Preheat (Until end of WARM timer)", _
    "069 Preheat (Until end of safety on)", _
    "070 Cooling Timer In Progress", _
    "071 Reserved", _
    "072 System In Auto Mode", _
    "073 System In Manual Mode", _
    "074 System In Stop Mode", _
    "075 Under Speed Warn", _
    "076 Under Speed shutdown", _
    "077 Reserved", _
    "078 Idle Control", _
    "079 Oil Pre-supply", _
    "080 Rise Speed Enegised", _
    "081 Excite Generator", _
    "082 Drop Speed Enegised", _
    "083 Pre-lubrication Output", _
    "084 Reserved", _
    "085 Strobe Light", _
    "086 Audible Warn", _
    "087 Remote PC Output", _
    "088 Reserved", _
    "089 Sensor 1 Open Warn", _
    "090 Sensor 1 High Warn", _
    "091 Sensor 1 Low Warn", _
    "092 Sensor 1 High Shutdown", _
    "093 Sensor 1 Low Shutdown", _
    "094 Sensor 2 Open Warn", _
    "095 Sensor 2 High Warn", _
    "096 Sensor 2 Low Warn", _
    "097 Sensor 2 High Shutdown", _
    "098 Sensor 2 Low Shutdown", _
    "099 Sensor 3 Open Warn", _
    "100 Sensor 3 High Warn", _
    "101 Sensor 3 Low Warn", _
    "102 Sensor 3 High Shutdown", _
    "103 Sensor 3 Low Shutdown", _
    "104 Rise Speed Pulse", _
    "105 Drop Speed Pulse", _
    "106 1#Light Output", _
    "107 2#Light Output", _
    "108 3#Light Output", _
    "109 4#Light Output", _
    "110 Sensor 1 Open Shutdown", _
    "111 Sensor 2 Open Shutdown", _
    "112 Sensor 3 Open Shutdown", _
    "113 Reserved", _
    "114 Mains Normal", _
    "115 Mains Abnormal", _
    "116 Mains Over Frequency", _
    "117 Mains Under Frequency", _
    "118 Mains Over Voltage", _
    "119 Mains Under Voltage"}
    ''' <summary>
    ''' Two contact behaviours: closed while the condition is inactive (0) or closed while it is
    ''' active (1). Av_E keeps those positions.
    ''' </summary>
    Public Av_C() As String = {"无效时闭合", "有效时闭合"}
    Public Av_E() As String = {"Invalid", "Valid"}
    ''' <summary>
    ''' Four sensor kinds in both lists: 0 unused, 1 temperature, 2 pressure, 3 level.
    ''' </summary>
    Public SensorType_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器"}
    Public SensorType_E() As String = {"Not Used", "Temperature Sensor", "Oil Pressure Sensor", "Fuel Level Sensor"}
    ''' <summary>
    ''' Responses to an open-circuit sensor. Here "no action" comes last at index 2, while
    ''' LightFaultAction_C puts it first, so indexes do not carry across the two lists.
    ''' </summary>
    Public SensorOpenAction_C() As String = {"警告", "报警停机", "无动作"}
    Public SensorOpenAction_E() As String = {"Warn", "Shutdown", "No Action"}
    ''' <summary>
    ''' Sixteen temperature sensor choices whose prefixes run from 0 to 15, each equal to its index.
    ''' Index 0 disables the sensor, 1 and 2 are switch inputs with opposite active levels, 3 is
    ''' user defined, 4 to 12 name fixed sensor curves, and 13 to 15 are reserved, which keeps the
    ''' list at sixteen positions.
    ''' </summary>
    Public Temperature_C() As String = { _
  "0 不使用", _
  "1 数字输入低有效", _
  "2 数字输入高有效", _
  "3 用户自定义", _
  "4 VDO 120 degrees C", _
  "5 Datcon high", _
  "6 Datcon low", _
  "7 SGX 120 degrees C", _
  "8 Cummins", _
  "9 SGH 120 degrees C", _
  "10 Curtis", _
  "11 SGD 120 degrees C", _
  "12 Pt100", _
  "13 保留", _
  "14 保留", _
  "15 保留"}
    ''' <summary>
    ''' English twin of Temperature_C with the same sixteen positions; entries 1 and 2 describe the
    ''' switch inputs in terms of high temperature.
    ''' </summary>
    Public Temperature_E() As String = { _
  "0 Not Used", _
  "1 Digital closed for high temperature", _
  "2 Digital open for high temperature", _
  "3 User Defined", _
  "4 VDO 120 degrees C", _
  "5 Datcon high", _
  "6 Datcon low", _
  "7 SGX 120 degrees C", _
  "8 Cummins", _
  "9 SGH 120 degrees C", _
  "10 Curtis", _
  "11 SGD 120 degrees C", _
  "12 Pt100", _
  "13 Reserved", _
  "14 Reserved", _
  "15 Reserved"}
    ''' <summary>
    ''' Same layout as Temperature_C for entries 0 to 3. Fixed pressure curves run from 4 to 13, so
    ''' only 14 and 15 are reserved.
    ''' </summary>
    Public Pressure_C() As String = { _
  "0 不使用", _
  "1 数字输入低有效", _
  "2 数字输入高有效", _
  "3 用户自定义", _
  "4 VDO 5 bar", _
  "5 VDO 10 bar", _
  "6 Datcon 5 bar", _
  "7 Datcon 10 bar", _
  "8 Datcon 7 bar", _
  "9 SGX 10 bar", _
  "10 CMB812", _
  "11 SGH 10 bar", _
  "12 Curtis", _
  "13 SGD 10 bar", _
  "14 保留", _
  "15 保留"}
    ''' <summary>
    ''' English twin of Pressure_C; entries 1 and 2 describe the switch inputs in terms of low
    ''' pressure.
    ''' </summary>
    Public Pressure_E() As String = { _
  "0 Not Used", _
  "1 Digital closed for low pressure", _
  "2 Digital open for low pressure", _
  "3 User defined", _
  "4 VDO 5 bar", _
  "5 VDO 10 bar", _
  "6 Datcon 5 bar", _
  "7 Datcon 10 bar", _
  "8 Datcon 7 bar", _
  "9 SGX 10 bar", _
  "10 CMB812", _
  "11 SGH 10 bar", _
  "12 Curtis", _
  "13 SGD 10 bar", _
  "14 Reserved", _
  "15 Reserved"}
    ''' <summary>
    ''' Level sensor choices in the same layout: 0 to 3 are unused, the two switch inputs and user
    ''' defined; fixed curves run from 4 to 12 and 13 to 15 are reserved.
    ''' </summary>
    Public Percentage_C() As String = { _
 "0 不使用", _
 "1 数字输入低有效", _
 "2 数字输入高有效", _
 "3 用户自定义", _
 "4 VDO Ohm range (10-180)", _
 "5 VDO Tube type (90-0)", _
 "6 US Ohm range (240-33)", _
 "7 GM Ohm range (0-90)", _
 "8 GM Ohm range (0-30)", _
 "9 Ford (73-10)", _
 "10 NKZR12/24-1-04 Ohm range (100-0)", _
 "11 SGD", _
 "12 SGH", _
 "13 保留", _
 "14 保留", _
 "15 保留"}
    ''' <summary>
    ''' English twin of Percentage_C with the same sixteen positions.
    ''' </summary>
    Public Percentage_E() As String = { _
 "0 Not Used", _
 "1 Digital closed for low fuel level", _
 "2 Digital open for low fuel level", _
 "3 User defined", _
 "4 VDO Ohm range (10-180)", _
 "5 VDO Tube type (90-0)", _
 "6 US Ohm range (240-33)", _
 "7 GM Ohm range (0-90)", _
 "8 GM Ohm range (0-30)", _
 "9 Ford (73-10)", _
 "10 NKZR12/24-1-04 Ohm range (100-0)", _
 "11 SGD", _
 "12 SGH", _
 "13 Reserved", _
 "14 Reserved", _
 "15 Reserved"}
    ''' <summary>
    ''' Temperature units: Celsius at index 0 and Fahrenheit at index 1. The unit symbols need no
    ''' translation, so there is a single list.
    ''' </summary>
    Public UnitT() As String = {"°C", "°F"}
    ''' <summary>
    ''' Pressure units: 0 kPa, 1 bar, 2 psi.
    ''' </summary>
    Public UnitP() As String = {"kPa", "Bar", "Psi"}
    ''' <summary>
    ''' A single-entry list, so only index 0 is valid.
    ''' </summary>
    Public UnitL() As String = {"%"}

    ''' <summary>
    ''' Source choices for WTS_GL: 0 not associated, 1 to 3 one of the controller's three sensors, 4
    ''' the ECU.
    ''' </summary>
    Public WTS_GL_C() As String = {"00 未关联", "01 ALC404传感器1", "02 ALC404传感器2", "03 ALC404传感器3", "04 ECU"}
    Public WTS_GL_E() As String = {"00 Not Associated", "01 ALC404 Sensor 1", "02 ALC404 Sensor 2", "03 ALC404 Sensor 3", "04 ECU"}
    ''' <summary>
    ''' The same five choices, in the same order, as WTS_GL_C.
    ''' </summary>
    Public OPS_GL_C() As String = {"00 未关联", "01 ALC404传感器1", "02 ALC404传感器2", "03 ALC404传感器3", "04 ECU"}
    Public OPS_GL_E() As String = {"00 Not Associated", "01 ALC404 Sensor 1", "02 ALC404 Sensor 2", "03 ALC404 Sensor 3", "04 ECU"}
    ''' <summary>
    ''' Only four choices, with no ECU entry, so index 4, which is valid in WTS_GL_C and OPS_GL_C,
    ''' is out of range here.
    ''' </summary>
    Public FLS_GL_C() As String = {"00 未关联", "01 ALC404传感器1", "02 ALC404传感器2", "03 ALC404传感器3"}
    Public FLS_GL_E() As String = {"00 Not Associated", "01 ALC404 Sensor 1", "02 ALC404 Sensor 2", "03 ALC404 Sensor 3"}
 

    ''' <summary>
    ''' Simplified Chinese messages, one per member of the info_Text enum, so the value of 提示 (5)
    ''' selects the caption at index 5. Each of the three message arrays holds 76 entries, 0 to 75.
    ''' A new message must be appended to all three arrays and to the enum at the same position;
    ''' otherwise lookups read the wrong text or run past the end of an array. Index 12 joins two
    ''' pieces with vbCrLf so the prompt shows on two lines.
    ''' </summary>
    Public info_Text_C() As String = { _
   "通讯失败!", _
   "读取数据失败!", _
   "写入数据失败!", _
   "文件类型错误!", _
   "打开文件时出错!", _
   "提示", _
   "警告", _
   "错误", _
   "读取配置完成!", _
   "模块配置写入完成!", _
   "通讯故障", _
   "已连接", _
   "此次操作将会从模块中彻底删除所" & vbCrLf & "有的事件日志,你确信这样做吗?", _
   "字符不存在,请选用其它字符!", _
   "误差太大,不能写入!", _
   " 警 告 报 警 ", _
   " 停 机 报 警 ", _
   " 跳 闸 停 机 ", _
   "关于", _
   "同样的设置已经存在输入口", _
   "确认将配置写入模块?非专业人员请勿操作!", _
   "清除历史记录失败", _
   "清除历史记录成功", _
   "读取配置数据错误", _
   "初始化配置文件不存在,请与厂家联系!", _
   "修改", _
   "的默认配置后再重新起动!", _
   "初始化错误", _
   "保存", _
   "文件保存成功!", _
   "文件不存在", _
   "缺少字库文件,请与厂家联系!", _
   "保存历史记录成功", _
   "没有要保存的内容", _
   "此次操作将新建模块,你确信这样做吗?", _
   "密码输入不一致!", _
   "密码错误或无权操作!", _
   "跳闸不停机", _
   "字库不正确,请与厂家联系!", _
   "确定要取消?", _
   "读历史记录成功", _
   "读历史记录失败", _
   "开停机事件", _
   "停机报警", _
   "跳闸停机报警", _
   "网络检测失败!", _
   " 分 闸 报 警 ", _
   "输入显示内容,如：温度高警告", _
   "输入站点信息,如：北城区2号机组.", _
   "你确信要退出吗?", _
   "输入传感器名称,如：温度传感器2", _
   "已经打开此程序!", _
   "打印完毕!", _
   "打印发生错误!", _
   "用户自定标签中存在以下新的字符,您可以通过USB连接后写入，或者您选择其它字符代替", _
   "输入显示内容,如：维护时间到", _
   "输入输出备注,如：预热控制", _
   "请选择正确的控制器型号", _
   "确定传感器公共端是否已接地!", _
   "文件错误,请与厂家联系", _
   "该型号控制器的测试软件尚未上传,请通知厂商添加!", _
   "网络连接超时!", _
   "输入显示内容,如：母排合闸失败", _
   "跳闸报警", _
   "模块状态", _
   "输入控制器描述", _
   "确定删除该曲线吗?", _
   "请输入曲线名称", _
   "该点的X坐标值不能小于前一个坐标点", _
   "确定删除吗?", _
   "PLC只能通过USB连接后写入", _
   "通讯已连接，是否读取配置?", _
   "(自定义)", _
   "日出日落信息写入完成!", _
   "端口被占用", _
   "输入城市名称,如：北京"}
    ''' <summary>
    ''' Traditional Chinese messages at the same 76 positions as info_Text_C. Some entries are
    ''' worded differently, but each still occupies the index its enum member names.
    ''' </summary>
    Public info_Text_TW() As String = { _
   "通訊失敗!", _
   "讀取數據失敗!", _
   "寫入數據失敗!", _
   "文件類型錯誤!", _
   "打開文件時出錯!", _
   "提示", _
   "警告", _
   "錯誤", _
   "讀取配置完成!", _
   "模塊配置寫入完成!", _
   "通訊故障", _
   "已連接", _
   "此次操作將會從模塊中徹底删除所" & vbCrLf & "有的事件日志,你確信這樣做嗎?", _
   "字符不存在,請選用其它字符!", _
   "誤差太大,不能寫入!", _
   " 警 告 報 警 ", _
   " 停 機 報 警 ", _
   " 跳 閘 報 警 ", _
   "關于", _
   "同樣的設置已經存在輸入口", _
   "確認將配置寫入模塊?非專業人員請勿操作!", _
   "清除歷史記錄失敗", _
   "清除歷史記錄成功", _
   "讀取配置數據錯誤", _
   "初始化配置文件不存在,請與廠家聯繫!", _
   "修改", _
   "的默認配置後再重新起動!", _
   "初始化錯誤", _
   "保存", _
   "文件保存成功!", _
   "文件不存在", _
   "缺少字庫文件,請與廠家聯繫!", _
   "保存歷史記錄成功", _
   "沒有要保存的內容", _
   "此次操作將新建模塊,你確信這樣做嗎?", _
   "密碼輸入不一致!", _
   "密碼錯誤或無權操作!", _
   "跳閘不停機", _
   "字庫不正確,請與廠家聯繫!", _
   "確定要取消?", _
   "讀歷史記錄成功", _
   "讀歷史記錄失敗", _
   "開停機事件", _
   "停機報警", _
   "跳閘停機報警", _
   "網絡檢測失敗!", _
   "跳閘不停機報警", _
   "輸入顯示內容,如：溫度高警告", _
   "輸入站點信息,如：北城區2號機組.", _
   "你確信退出iGMP6嗎?", _
   "輸入傳感器名稱,如：溫度傳感器2", _
   "已經打開此程序!", _
   "打印完畢!", _
   "打印發生錯誤!", _
   "用戶自定標簽中存在以下新的字符,您可以通過USB連接後寫入，或者您選擇其它字符代替", _
   "輸入顯示內容,如：維護時間到", _
   "輸入輸出備注,如：預熱控制", _
   "請選擇正確的控制器型號", _
   "確定傳感器公共端是否已接地!", _
   "文件錯誤,請聯繫廠家", _
   "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", _
   "網絡連接超時!", _
   "輸入顯示內容,如：母排合閘失敗", _
   "跳閘報警", _
   "模塊狀態", _
   "輸入控制器描述", _
   "確定刪除該曲綫嗎?", _
   "請輸入曲綫名稱", _
   "該點的X座標值不能小於前一個座標點", _
   "確定刪除嗎?", _
   "PLC只能通過USB連接後寫入", _
   "通訊已連接，是否讀取配置?", _
   "(自定義)", _
   "日出日落信息寫入完成!", _
   "端口被佔用", _
   "輸入城市名稱,如：北京"}
    ''' <summary>
    ''' English messages at the same 76 positions. Several entries are joined with &amp; vbCrLf
    ''' &amp; _ across two source lines but are still one array element each, so the source line
    ''' count is not the entry count; index 12, for example, spans two lines and contains two line
    ''' breaks.
    ''' </summary>
    Public info_Text_E() As String = { _
   "The communication failure!", _
   "Read data failure!", _
   "The download data failure!", _
   "Document type mistake!", _
   "Open the document come amiss!", _
   "Info", _
   "Warn", _
   "Error", _
   "The data reads to complete!", _
   "The data writes in to complete!", _
   "COM Err", _
   "COM OK", _
   "This time operation will from delete all " & vbCrLf & _
   "clearance logs thoroughly in the module, " & vbCrLf & "do you make sure to do like this?", _
   "Character does not exist, please choose other characters!", _
   "The error is too big so it can not write!", _
   " WARNING ", _
   " SHUTDOWN ", _
   " TRIP AND STOP ", _
   "About", _
   "The options of the same hases already exist to input.", _
   "You make sure config to write in the module? " & vbCrLf & _
   "The not professional personnel pleases not the operation!", _
   "Clear eventLog failure!", _
   "Clear eventLog complete!", _
   "Read config data failure!", _
   "The config docunment doesn't exist,please contact the manufacturer!", _
   "After Modify", _
   "Default config restart!", _
   "Initialize err", _
   "Save", _
   "Save complete!", _
   "The document doesn't exist", _
   "The GB document doesn't exist,please contact the manufacturer!", _
   "Save eventLog complete", _
   "Nothing to save!", _
   "This operation will make new module,do you make sure to do like this?", _
   "Two input anticoincidence!", _
   "The password err or no power to operate!", _
   "Trip not Stop", _
   "The fonts err,please contact the manufacturer!", _
   "Are you make sure to cancel?", _
   "Read event log complete!", _
   "Read event log failure!", _
   "Start Stop", _
   "Shutdown Alarm", _
   "Trip And Stop Alarm", _
   "Network detect is failed!", _
   " ELRCTRICAL TRIP NOT SHUTDOWN", _
   "Input display string as:High Tempreture Warn.", _
   "Input description as:North Urban Area Generator Set Two.", _
   "Do you make sure to exit the software?", _
   "Input config sensor name as:Tempreture2.", _
   "A previous instance of this application is already opened!", _
   "Print Success!", _
   "Print Error!", _
   "User defined labels of the following new characters, you can write " & vbCrLf & _
   "through USB connection, or you choose another character instead of.", _
   "Input display string as:Maintenance Time.", _
   "Input output remark,as:Preheat", _
   "Please select the suitable model", _
   "Ensure sensor COM was soundly grounded!", _
   "File error,please contact the manufacturer", _
   "The module's test software has not been upload yet.", _
   "Network Timeout", _
   "Enter remarks(e.g. Bus Closed Failure).", _
   "Trip Alarm", _
   "Module Status", _
   "Input display string", _
   "Confirmed to delete?", _
   "Please input curve name", _
    "X coordinate value of the point is not less than the previous", _
   "Confirmed to delete?", _
   "PLC only can be written in via USB connection.", _
   "Communication has been connected." & vbCrLf & "Read the configuration or not?", _
   "(Custom)", _
   "The data writes in to complete!", _
   "The port is being used!", _
   "Input display string as:Beijing"}

    ''' <summary>
    ''' Names the positions in the info_Text message arrays. Every member has an explicit value from
    ''' 0 to 75, so the value equals the array index even if members are reordered; 文件不存在 is 30 and
    ''' selects "file does not exist" in all three arrays. A member added here needs a string at the
    ''' same index in every message array.
    ''' </summary>
    Public Enum info_Text
        通讯失败 = 0
        读取数据失败 = 1
        写入数据失败 = 2
        文件类型错误 = 3
        打开文件时出错 = 4
        提示 = 5
        警告 = 6
        错误 = 7
        读取配置完成 = 8
        模块配置写入完成 = 9
        未连接 = 10
        已连接 = 11
        清除历史记录提示 = 12
        字符不存在_请选用其它字符 = 13
        误差太大_不能写入 = 14
        警告报警 = 15
        停机报警 = 16
        跳闸停机 = 17
        关于 = 18
        同样的设置已经存在输入口 = 19
        确认将配置写入模块_非专业人员请勿操作 = 20
        清除历史记录失败 = 21
        清除历史记录成功 = 22
        读取配置数据错误 = 23
        初始化配置文件不存在_请与厂家联系 = 24
        修改 = 25
        的默认配置后再重新起动 = 26
        初始化错误 = 27
        保存 = 28
        文件保存成功 = 29
        文件不存在 = 30
        缺少字库文件_请与厂家联系 = 31
        保存历史记录成功 = 32
        没有要保存的内容 = 33
        新建 = 34
        密码输入不一致 = 35
        密码错误或无权操作 = 36
        跳闸不停机 = 37
        字库不正确_请与厂家联系 = 38
        确定要取消 = 39
        读历史记录成功 = 40
        读历史记录失败 = 41
        开停机事件 = 42
        停机报警事件 = 43
        跳闸停机报警 = 44
        网络检测失败 = 45
        分闸报警 = 46
        输入显示内容 = 47
        输入站点信息 = 48
        退出 = 49
        输入传感器名称 = 50
        是否打开此应用程序 = 51
        打印完毕 = 52
        打印发生错误 = 53
        用户自定标签中存在以下新的字符_您可以通过USB连接后写入_或者您选择其它字符代替 = 54
        输入维护报警显示字符串 = 55
        输出口备注显示字符串 = 56
        请选择正确的控制器型号 = 57
        传感器公共端是否已接地 = 58
        文件错误请与厂家联系 = 59
        该型号控制器的测试软件尚未上传 = 60
        网络连接超时 = 61
        输入显示内容9560 = 62
        跳闸报警2 = 63
        模块状态事件 = 64
        输入控制器描述 = 65
        确定删除该曲线吗 = 66
        请输入曲线名称 = 67
        该点的坐标不能小于前一个坐标点 = 68
        确定删除吗 = 69
        只能通过USB连接后写入 = 70
        通讯已连接是否读取配置 = 71
        自定义 = 72
        日出日落信息写入完成 = 73
        端口被占用 = 74
        输入城市名称 = 75
    End Enum

    ''' <summary>
    ''' Five mains supervision states in sequence: check, normal delay, normal, abnormal delay,
    ''' abnormal. MainsState_TW repeats the simplified entries.
    ''' </summary>
    Public MainsState_C() As String = {"市电正常鉴别", "市电正常延时", "市电正常", "市电异常延时", "市电异常"}
    Public MainsState_TW() As String = {"市电正常鉴别", "市电正常延时", "市电正常", "市电异常延时", "市电异常"}
    Public MainsState_E() As String = {"Mains Normal Check", "Normal Delay", "Normal", "Abnormal Delay", "Abnormal"}
    ''' <summary>
    ''' Seventeen engine states with an unused entry at index 0, so standby is 1. GensStatus_C
    ''' starts at standby with index 0 and has fifteen entries, so the same state has different
    ''' indexes in the two families; cranking, for example, is 4 here and 3 there.
    ''' </summary>
    Public EngState_C() As String = {"不使用", "待机", "预热", "燃油输出", "起动", "起动间隔", "安全延时", "开机怠速", "高速暖机", "准备带载", "正常运行", "高速散热", "停机怠速", "得电停机", "等待停稳", "等待静止", "停机失败"}
    ''' <summary>
    ''' English twin of EngState_C with the same seventeen positions, starting with the unused
    ''' entry.
    ''' </summary>
    Public EngState_E() As String = {"No Used", "Standby", "Pre-heating", "Fuel On", "Crank", "Crank Rest", "Safety On", _
                                     "Start Idle", "Warming Up", "Wait For Load", "Working Order", "Cooling Down", "Stop Idle", _
                                     "ETS Hold", "Wait For Stop", "Wait For Rest", "Stop Failure"}
    ''' <summary>
    ''' Remote start command: 0 none, 1 start, 2 stop.
    ''' </summary>
    Public RemoteStartState_C() As String = {"无", "开机", "停机"}
    Public RemoteStartState_E() As String = {"No", "Start", "Stop"}
    ''' <summary>
    ''' Seven load breaker states: disconnected at 0, then a delay, done and failed triple for
    ''' closing (1 to 3) and the same triple for opening (4 to 6).
    ''' </summary>
    Public ATSState_C() As String = {"负载断开", "负载合闸延时", "负载合闸", "负载合闸失败", "负载分闸延时", "负载分闸", "负载分闸失败"}
    Public ATSState_E() As String = {"Load Disconnected", "Wait Load Close", "Load Breaker Closed", "Fail To Close", "Wait Load Open", "Load Breaker Opend", "Fail To Open"}
    ''' <summary>
    ''' Fifteen generator set status texts, from standby at 0 to failure to stop at 14. The _TW and
    ''' _E lists follow the same order.
    ''' </summary>
    Public GensStatus_C() As String = { _
   "待机", _
   "开机预热延时", _
   "燃油输出延时", _
   "正在起动", _
   "起动间隔延时", _
   "安全运行延时", _
   "开机怠速延时", _
   "高速暖机延时", _
   "机组等待带载", _
   "机组正常运行", _
   "停机散热延时", _
   "停机怠速延时", _
   "得电停机延时", _
   "等待机组停稳", _
   "机组停机失败"}
    ''' <summary>
    ''' Traditional Chinese twin of GensStatus_C with the same fifteen positions.
    ''' </summary>
    Public GensStatus_TW() As String = { _
   "待機", _
   "開機預熱延時", _
   "燃油輸出延時", _
   "正在起動", _
   "起動間隔延時", _
   "安全運行延時", _
   "開機怠速延時", _
   "高速暖機延時", _
   "機組等待帶載", _
   "機組正常運行", _
   "停機散熱延時", _
   "停機怠速延時", _
   "得電停機延時", _
   "等待機組停穩", _
   "機組停機失敗"}
    ''' <summary>
    ''' English twin of GensStatus_C, with standby shown as "At Rest" at index 0.
    ''' </summary>
    Public GensStatus_E() As String = {"At Rest", "Preheat Time", "Fuel Output", "Cranking", "Crank Rest", "Safety Time", _
                                        "Start Idle", "Start Warm Up", "Gens Waiting Load", "Gens Normal Runing", "Cooling Time", _
                                        "Stop Idle", "ETS Hold Time", "Wait Stop", "Failed to Stop"}
    ''' <summary>
    ''' Six transfer switch states: 0 none, 1 switching in progress, then closed/open pairs for
    ''' mains (2, 3) and for the generator (4, 5).
    ''' </summary>
    Public ATSStatus_C() As String = {"无", "开关正在转换", "市电合闸", "市电分闸", "发电合闸", "发电分闸"}
    Public ATSStatus_TW() As String = {"無", "開關正在轉換", "市電合閘", "市電分閘", "發電合閘", "發電分閘"}
    Public ATSStatus_E() As String = {"None", "Switching", "Mains Closed", "Mains Open", "Gen Closed", "Gen Open"}
    ''' <summary>
    ''' Four overall light states in order: all off, turning on, turning off, all on.
    ''' </summary>
    Public LightStatus_C() As String = {"全部关闭", "正在开启", "正在断开", "全部开启"}
    Public LightStatus_TW() As String = {"全部关闭", "正在开启", "正在断开", "全部开启"}
    Public LightStatus_E() As String = {"All Lights OFF", "Light ONing ", "Light OFFing", "All Lights ON"}
    ''' <summary>
    ''' Per-light closing delay texts for lights 1# to 4#, so light n is at index n − 1.
    ''' </summary>
    Public LightOnStatus_C() As String = {"1#灯闭合延时", "2#灯闭合延时", "3#灯闭合延时", "4#灯闭合延时"}
    Public LightOnStatus_TW() As String = {"1#灯闭合延时", "2#灯闭合延时", "3#灯闭合延时", "4#灯闭合延时"}
    Public LightOnStatus_E() As String = {"1# Light On", "2# Light On", "3# Light On", "4# Light On"}
    ''' <summary>
    ''' Per-light opening delay texts with the same light-to-index mapping as LightOnStatus_C.
    ''' </summary>
    Public LightOffStatus_C() As String = {"1#灯断开延时", "2#灯断开延时", "3#灯断开延时", "4#灯断开延时"}
    Public LightOffStatus_TW() As String = {"1#灯断开延时", "2#灯断开延时", "3#灯断开延时", "4#灯断开延时"}
    Public LightOffStatus_E() As String = {"1# Light Off", "2# Light Off", "3# Light Off", "4# Light Off"}
    ''' <summary>
    ''' Manual-mode closing texts without delay wording, with light n at index n − 1.
    ''' </summary>
    Public LightOnStatusManul_C() As String = {"1#灯闭合", "2#灯闭合", "3#灯闭合", "4#灯闭合"}
    Public LightOnStatusManul_TW() As String = {"1#灯闭合", "2#灯闭合", "3#灯闭合", "4#灯闭合"}
    Public LightOnStatusManul_E() As String = {"1# Light On", "2# Light On", "3# Light On", "4# Light On"}
    ''' <summary>
    ''' Manual-mode opening texts with the same light-to-index mapping.
    ''' </summary>
    Public LightOffStatusManul_C() As String = {"1#灯断开", "2#灯断开", "3#灯断开", "4#灯断开"}
    Public LightOffStatusManul_TW() As String = {"1#灯断开", "2#灯断开", "3#灯断开", "4#灯断开"}
    Public LightOffStatusManul_E() As String = {"1# Light Off", "2# Light Off", "3# Light Off", "4# Light Off"}
    ''' <summary>
    ''' Remote start progress: 0 none, 1 start delay, 2 stop delay, 3 remotely started.
    ''' </summary>
    Public RemoteStartStatus_C() As String = {"无", "开机延时", "停机延时", "远程开机"}
    Public RemoteStartStatus_TW() As String = {"無", "開機延时", "停機延时", "远程开机"}
    Public RemoteStartStatus_E() As String = {"Invalid", "Start Delay", "Stop Delay", "Remote Start"}
    ''' <summary>
    ''' Two mains conditions: 0 normal, 1 abnormal.
    ''' </summary>
    Public MainStatus_C() As String = {"正常", "异常"}
    Public MainStatus_TW() As String = {"正常", "异常"}
    Public MainStatus_E() As String = {"Normal", "Abnormal"}
    ''' <summary>
    ''' Seven states of the low-battery start sequence in order: idle, start delay, starting,
    ''' charging, post-charge delay, stop delay, and failure at index 6.
    ''' </summary>
    Public LowBatStartStatus_C() As String = {"无", "开机延时", "电池欠压开机中...", "正在充电...", "充满后返回延时", "停机延时", "电池欠压开机失败"}
    Public LowBatStartStatus_TW() As String = {"无", "开机延时", "电池欠压开机中...", "正在充电...", "充满后返回延时", "停机延时", "电池欠压开机失败"}
    Public LowBatStartStatus_E() As String = {"Invalid", "Start Delay", "Low Bat Volt Start ...", "Charging ...", "Full Charge Delay", "Stop Delay", "Failed To Start"}
    ''' <summary>
    ''' Seven key functions whose prefixes run from 0 to 6, each equal to its index; 0 leaves the
    ''' key unused.
    ''' </summary>
    Public Key_Output_C() As String = {"0 不使用", "1 起动按键", "2 停机按键", "3 复位按键", "4 消音按键", "5 机旁模式按键", "6 遥控模式按键"}
    Public Key_Output_E() As String = {"0 No Used", "1 Start Key", "2 Stop Key", "3 Closed Key", "4 Silencer Key", "5 Locale Mode Key", "6 Remote Mode Key"}
    ''' <summary>
    ''' Twenty-seven city choices with a user-defined entry at index 0. City_E and the rows of
    ''' City_Info use the same positions.
    ''' </summary>
    Public City_C() As String = {"自定义城市", "北京", "平壤", "首尔", "东京", "曼谷", "新德里", "德黑兰", "巴格达", "耶路撒冷", "巴西利亚", "布宜诺斯艾利斯", "渥太华", "华盛顿", "墨西哥城", "堪培拉", "惠灵顿", "开罗", "阿尔及利亚", "金沙萨", "比勒陀利亚", "罗马", "巴黎", "伦敦", "柏林", "莫斯科", "马德里"}
    ''' <summary>
    ''' English twin of City_C with the same twenty-seven positions.
    ''' </summary>
    Public City_E() As String = {"User", "Beijing", "Pyongyang", "Seoul", "Tokyo", "Bangkok", "New Delhi", "Teheran", "Baghdad ", "Jerusalem", "Brasilia", "Buenos Aires", "Ottawa", "Washington", "Mexiko City", "Canberra", "Wellington", "Cairo", "Algeria ", "Kinshasa", "Pretoria", "Rome", "Paris", "London", "Berlin", "Moscow", "Madrid"}
    ''' <summary>
    ''' Twenty-seven rows of five Short values, one row per entry of City_C, so City_Info(i, k)
    ''' belongs to City_C(i). The first two rows hold identical values. A VB two-dimensional literal
    ''' must be rectangular, so a new city needs a name in both city lists and a full five-value row
    ''' here, all at the same position.
    ''' </summary>
    Public City_Info(,) As Short = { _
    {116, 23, 39, 54, 80}, _
    {116, 23, 39, 54, 80}, _
    {125, 47, 39, 0, 90}, _
    {127, 3, 37, 35, 90}, _
    {139, 44, 35, 41, 90}, _
    {100, 29, 13, 5, 70}, _
    {77, 13, 28, 37, 55}, _
    {51, 3, 35, 45, 35}, _
    {44, 22, 33, 14, 30}, _
    {35, 13, 31, 47, 20}, _
    {-47, 57, -15, 45, -30}, _
    {-58, 3, -34, 2, -30}, _
    {-75, 43, 45, 25, -50}, _
    {-77, 2, 38, 53, -50}, _
    {-99, 9, 19, 28, -60}, _
    {149, 8, -35, 18, 100}, _
    {174, 47, -41, 17, 120}, _
    {31, 37, 30, 0, 20}, _
    {3, 13, 36, 42, 10}, _
    {15, 18, -4, 18, 10}, _
    {28, 11, -25, 43, 20}, _
    {12, 37, 41, 52, 10}, _
    {2, 2, 48, 51, 10}, _
    {0, -7, 51, 3, 0}, _
    {13, 2, 52, 31, 10}, _
    {37, 37, 55, 45, 30}, _
    {-3, 42, 40, 26, 10}}
    ''' <summary>
    ''' Shutdown alarm groups 1 to 8 each hold exactly eight labels, with reserved text filling
    ''' unused places so every group keeps eight fixed positions. Position k of a group names the
    ''' same alarm in its _C, _TW and _E arrays.
    ''' </summary>
    Public ShutDown1_C() As String = {"紧急停机报警", "温度高报警停机", "油压低报警停机", "灯故障报警停机", "欠压开机充电超时停机", "保留", "保留", "超速报警停机"}
    Public ShutDown1_TW() As String = {"紧急停机报警", "温度高报警停机", "油压低报警停机", "灯故障报警停机", "欠压开机充电超时停机", "保留", "保留", "超速报警停机"}
    Public ShutDown1_E() As String = {"Emergency Stop", "High Temp. Shutdown", "Low Oil Press Shutdown", "Light Fault Shutdown", "BatteryU ChargeTimeout", "Reserved", "Reserved", "Over Speed Shutdown"}
    ''' <summary>
    ''' Position 6 is the over-current shutdown and position 7 the failure-to-start shutdown; the
    ''' speed, frequency and voltage shutdowns come first.
    ''' </summary>
    Public ShutDown2_C() As String = {"欠速报警停机 ", "速度信号丢失报警停机", "发电过频报警停机", "发电欠频报警停机", "发电过压报警停机", "发电欠压报警停机", "发电过流报警停机", "起动失败报警停机"}
    Public ShutDown2_TW() As String = {"欠速报警停机 ", "速度信号丢失报警停机", "发电过频报警停机", "发电欠频报警停机", "发电过压报警停机", "发电欠压报警停机", "发电过流报警停机", "起动失败报警停机"}
    Public ShutDown2_E() As String = {"Under Speed Shutdown", "Loss Of Speed Shutdown", "Gen Over Freq Shutdown", "Gen Under Freq Shutdown", "Gen Over Volt Shutdown", "Gen Under Volt Shutdown", "Over Current Shutdown", "Fail To Start Shutdown"}
    ''' <summary>
    ''' Input n shutdown sits at position n, for inputs 1 to 5, because position 0 holds the oil
    ''' pressure open shutdown.
    ''' </summary>
    Public ShutDown3_C() As String = {"油压开路报警停机", "输入口1报警停机", "输入口2报警停机", "输入口3报警停机", "输入口4报警停机", "输入口5报警停机", "保留 ", "燃油位低报警停机"}
    Public ShutDown3_TW() As String = {"油压开路报警停机", "输入口1报警停机", "输入口2报警停机", "输入口3报警停机", "输入口4报警停机", "输入口5报警停机", "保留 ", "燃油位低报警停机"}
    Public ShutDown3_E() As String = {"Oil Press Sensor Open", "Input1 Shutdown", "Input2 Shutdown", "Input3 Shutdown", "Input4 Shutdown", "Input5 Shutdown", "Reserved", "Low Fuel Level Shutdown"}
    ''' <summary>
    ''' Low shutdowns for sensors 1 to 3 occupy positions 0 to 2 and high shutdowns positions 4 to
    ''' 6, so a sensor's high entry is four places after its low entry. Position 3 is reserved and
    ''' position 7 is the temperature open shutdown.
    ''' </summary>
    Public ShutDown4_C() As String = {"传感器1低报警停机", "传感器2低报警停机", "传感器3低报警停机", "保留", "传感器1高报警停机", "传感器2高报警停机", "传感器3高报警停机", "温度开路报警停机"}
    Public ShutDown4_TW() As String = {"传感器1低报警停机", "传感器2低报警停机", "传感器3低报警停机", "保留", "传感器1高报警停机", "传感器2高报警停机", "传感器3高报警停机", "温度开路报警停机"}
    Public ShutDown4_E() As String = {"Sensor1 Low Shutdown", "Sensor2 Low Shutdown", "Sensor3 Low Shutdown", "Reserved", "Sensor1 High Shutdown", "Sensor2 High Shutdown", "Sensor3 High Shutdown", "Temp. Sensor Open Shutdown"}
    ''' <summary>
    ''' Open shutdowns for sensors 1 to 3 are at positions 0 to 2, followed by the coolant level
    ''' shutdown and the two ECU shutdowns.
    ''' </summary>
    Public ShutDown5_C() As String = {"传感器1开路报警停机", "传感器2开路报警停机", "传感器3开路报警停机", "冷却液液位低报警停机", "ECU报警停机", "ECU通信失败停机", "保留", "保留"}
    Public ShutDown5_TW() As String = {"传感器1开路报警停机", "传感器2开路报警停机", "传感器3开路报警停机", "冷却液液位低报警停机", "ECU报警停机", "ECU通信失败停机", "保留", "保留"}
    Public ShutDown5_E() As String = {" Sensor1 Open Shutdown", "Sensor2 Open Shutdown", "Sensor3 Open Shutdown", "Low Coolant Level Shutdown", "ECU Shutdown", "ECU Comm. Fail Shutdown", "Reserved", "Reserved"}
    Public ShutDown6_C() As String = {"ECU冷却液温度高停机", "ECU冷却液温度低停机", "ECU机油压力高停机", "ECU机油压力低停机", "保留", "保留", "保留", "保留"}
    Public ShutDown6_TW() As String = {"ECU冷却液温度高停机", "ECU冷却液温度低停机", "ECU机油压力高停机", "ECU机油压力低停机", "保留", "保留", "保留", "保留"}
    Public ShutDown6_E() As String = {"ECU High Coolant Temperature", "ECU Low Coolant Temperature", "ECU High Oil Pressure", "ECU Low Oil Pressure", "Reserved", "Reserved", "Reserved", "Reserved"}
    ''' <summary>
    ''' Groups 7 and 8 contain only reserved labels but still hold eight entries each, like the
    ''' other groups.
    ''' </summary>
    Public ShutDown7_C() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public ShutDown7_TW() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public ShutDown7_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}
    Public ShutDown8_C() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public ShutDown8_TW() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public ShutDown8_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}
    ''' <summary>
    ''' Trip-stop alarms in two groups of eight. In group 1, position 0 is over-current and
    ''' positions 1 to 5 are inputs 1 to 5, so input n is at position n.
    ''' </summary>
    Public elecTripShutDown1_C() As String = {"发电过流跳闸停机", "输入口1跳闸停机", "输入口2跳闸停机", "输入口3跳闸停机", "输入口4跳闸停机", "输入口5跳闸停机", "保留", "保留"}
    Public elecTripShutDown1_TW() As String = {"发电过流跳闸停机", "输入口1跳闸停机", "输入口2跳闸停机", "输入口3跳闸停机", "输入口4跳闸停机", "输入口5跳闸停机", "保留", "保留"}
    Public elecTripShutDown1_E() As String = {"Over Current Trip Stop", "Input1 Trip Stop", "Input2 Trip Stop", "Input3 Trip Stop", "Input4 Trip Stop", "Input5 Trip Stop", "Reserved", "Reserved"}
    Public elecTripShutDown2_C() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public elecTripShutDown2_TW() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public elecTripShutDown2_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}
    ''' <summary>
    ''' Warning groups 1 to 10, eight labels each, in the same _C/_TW/_E form as the shutdown
    ''' groups; position k names the same warning in every language.
    ''' </summary>
    Public Alarm1_C() As String = {"温度高警告", "油压低警告", "超速警告", "欠速警告", "速度信号丢失警告", "发电过频警告", "发电欠频警告", "发电过压警告"}
    Public Alarm1_TW() As String = {"温度高警告", "油压低警告", "超速警告", "欠速警告", "速度信号丢失警告", "发电过频警告", "发电欠频警告", "发电过压警告"}
    Public Alarm1_E() As String = {"High Temperature Warn", "Low Oil Pressure Warn", "Over Speed Warn", "Under Speed Warn", "Loss Of Speed Warn", "Gen Over Freq Warn", "Gen Under Freq Warn", "Gen Over Volt Warn"}
    Public Alarm2_C() As String = {"发电欠压警告", "发电过流警告", "停机失败警告", "燃油液位低警告", "充电失败警告", "电池欠压警告", "电池过压警告", "冷却液液位低警告"}
    Public Alarm2_TW() As String = {"发电欠压警告", "发电过流警告", "停机失败警告", "燃油液位低警告", "充电失败警告", "电池欠压警告", "电池过压警告", "冷却液液位低警告"}
    Public Alarm2_E() As String = {"Gen Under Volt Warn", "Over Current Warn", "Failed To Stop Warn", "Low Fuel Level Warn", "Charge Fail Warn", "Low Battery Volt Warn", "High Battery Volt Warn", "Low Coolant Level Warn"}
    ''' <summary>
    ''' Input n warning is at position n − 1, with positions 5 to 7 reserved, which is one place
    ''' earlier than in ShutDown3_C.
    ''' </summary>
    Public Alarm3_C() As String = {"输入口1警告", "输入口2警告", "输入口3警告", "输入口4警告", "输入口5警告", "保留", "保留", "保留"}
    Public Alarm3_TW() As String = {"输入口1警告", "输入口2警告", "输入口3警告", "输入口4警告", "输入口5警告", "保留", "保留", "保留"}
    Public Alarm3_E() As String = {"Input1 Warn", "Input2 Warn", "Input3 Warn", "Input4 Warn", "Input5 Warn", "Reserved", "Reserved", "Reserved"}
    Public Alarm4_C() As String = {"箱温高警告", "保留", "外部充电器充电失败", "灯故障警告", "燃油位下降减灯警告", "保留", "保留", "保留"}
    Public Alarm4_TW() As String = {"箱温高警告", "保留", "外部充电器充电失败", "灯故障警告", "燃油位下降减灯警告", "保留", "保留", "保留"}
    Public Alarm4_E() As String = {"High Canopy Temp. Warn", "Reserved", "External Charge Fail", "Light Fault Warn", "LowFuelLevel light-off", "Reserved", "Reserved", "Reserved"}
    ''' <summary>
    ''' Same layout as ShutDown4_C: low warnings for sensors 1 to 3 at positions 0 to 2 and high
    ''' warnings at 4 to 6. Positions 3 and 7 are reserved.
    ''' </summary>
    Public Alarm5_C() As String = {"传感器1低警告", "传感器2低警告", "传感器3低警告", "保留", "传感器1高警告", "传感器2高警告", "传感器3高警告", "保留"}
    Public Alarm5_TW() As String = {"传感器1低警告", "传感器2低警告", "传感器3低警告", "保留", "传感器1高警告", "传感器2高警告", "传感器3高警告", "保留"}
    Public Alarm5_E() As String = {"Sensor1 Low Warn", "Sensor2 Low Warn", "Sensor3 Low Warn", "Reserved", "Sensor1 High Warn", "Sensor2 High Warn", "Sensor3 High Warn", "Reserved"}
    Public Alarm6_C() As String = {"传感器1开路警告", "传感器2开路警告", "传感器3开路警告", "保留", "保留", "保留", "保留", "保留"}
    Public Alarm6_TW() As String = {"传感器1开路警告", "传感器2开路警告", "传感器3开路警告", "保留", "保留", "保留", "保留", "保留"}
    Public Alarm6_E() As String = {"Sensor1 Open Warn", "Sensor2 Open Warn", "Sensor3 Open Warn", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}
    ''' <summary>
    ''' Position 0 is the general ECU warning, followed by the high/low coolant temperature and oil
    ''' pressure warnings at 1 to 4.
    ''' </summary>
    Public Alarm7_C() As String = {"ECU警告", "ECU冷却液温度高警告", "ECU冷却液温度低警告", "ECU机油压力高警告", "ECU机油压力低警告", "保留", "保留", "保留"}
    Public Alarm7_TW() As String = {"ECU警告", "ECU冷却液温度高警告", "ECU冷却液温度低警告", "ECU机油压力高警告", "ECU机油压力低警告", "保留", "保留", "保留"}
    Public Alarm7_E() As String = {"ECU Warn", "ECU High Coolant Temperature", "ECU Low Coolant Temperature", "ECU High Oil Pressure", "ECU Low Oil Pressure", "Reserved", "Reserved", "Reserved"}
    ''' <summary>
    ''' Mains frequency and voltage warnings at positions 0 to 3; the remaining four positions are
    ''' reserved.
    ''' </summary>
    Public Alarm8_C() As String = {"市电过频警告", "市电欠频警告", "市电过压警告", "市电欠压警告", "保留", "保留", "保留", "保留"}
    Public Alarm8_TW() As String = {"市电过频警告", "市电欠频警告", "市电过压警告", "市电欠压警告", "保留", "保留", "保留", "保留"}
    Public Alarm8_E() As String = {"Mains Over Freq Warn", "Mains Under Freq Warn", "Mains Over Volt Warn", "Mains Under Volt Warn", "Reserved", "Reserved", "Reserved", "Reserved"}
    ''' <summary>
    ''' Groups 9 and 10 contain only reserved labels but keep the eight-entry width.
    ''' </summary>
    Public Alarm9_C() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public Alarm9_TW() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public Alarm9_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}
    Public Alarm10_C() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public Alarm10_TW() As String = {"保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public Alarm10_E() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    ''' <summary>
    ''' Wraps a dynamic array of System.Drawing.Point, whose coordinates are Integer rather than the
    ''' Short fields of the Points structure below. The array is Nothing until it is assigned or
    ''' created with ReDim, so Length or UBound on a fresh Curve throws. Copying a Curve copies only
    ''' the array reference, so both copies share the same points. The messages at info_Text 66 to
    ''' 68 concern deleting curves, naming curves and point X order.
    ''' </summary>
    Public Structure Curve
        '声明曲线结构
        Dim Points() As System.Drawing.Point '存放坐标点的数组
    End Structure

    ''' <summary>
    ''' A separate type from System.Drawing.Point. Its Short coordinates hold −32768 to 32767, so
    ''' assigning a larger Integer raises OverflowException.
    ''' </summary>
    Public Structure Points
        '声明坐标点结构
        Dim X As Short
        ''' <summary>
        ''' Same Short range as X; the two fields are independent.
        ''' </summary>
        Dim Y As Short
    End Structure
    ''' <summary>
    ''' A single module-wide Curve shared by all code. Assigning it to a local copies the structure
    ''' but not its point array, so element edits through the copy change DisCurve's points, while a
    ''' ReDim on the copy's field leaves DisCurve unchanged.
    ''' </summary>
    Public DisCurve As Curve '一个公共的曲线变引用
End Module
