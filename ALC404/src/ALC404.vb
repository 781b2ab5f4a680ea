' ALC404 supplies fixed, index-ordered label tables to whatever consumes the Controller base type:
' digital input functions, output functions, ATS states, and pressure and temperature sensor
' curves, each in two Chinese variants and English. Callers read a table through one of the
' overriding read-only properties and look up a setting's label by position. The input and output
' properties test the suffix of the stored controller name (or, for Output_E, of
' Define.InitValue(0)), and every branch returns the same array. The name must be set, through the
' one-argument constructor or ConName, before reading any Input_* property, Output_C or Output_TW.
#Region "Imports (命名空间导入)"

Imports System.ComponentModel


#End Region

Imports NorleNix.Host
''' <summary>
''' Every list member here is a read-only override that hands back an array field of this instance.
''' No method builds or filters a list, so the arrays are the only place a label can change.
''' </summary>
Public Class ALC404
    Inherits Controller
    ''' <summary>
    ''' Backing store for ConName. It stays Nothing after the parameterless constructor. The input
    ''' and output getters call EndsWith on it on every read, so whatever value is here when a
    ''' getter runs is the one tested.
    ''' </summary>
    Private _ConName As String

    ''' <summary>
    ''' Leaves _ConName as Nothing. Reading Input_C, Input_TW, Input_E, Output_C or Output_TW before
    ''' ConName is assigned raises a NullReferenceException from EndsWith. The ATS, pressure,
    ''' temperature and Output_E getters do not touch _ConName.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Stores the name exactly as given, with no trimming or checks. An empty string is accepted:
    ''' EndsWith("10") is then False and the getters fall through to their Else branch. Passing
    ''' Nothing has the same effect as the parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal strName As String)
        _ConName = strName
    End Sub

    ''' <summary>
    ''' Overrides the base name property with plain storage. The getters re-read _ConName each time,
    ''' so a later assignment changes which suffix branch the next read takes. Assigning Nothing
    ''' brings back the exception described at the parameterless constructor.
    ''' </summary>
    Public Overrides Property ConName() As String
        Get
            Return _ConName
        End Get
        Set(ByVal value As String)
            _ConName = value
        End Set
    End Property

    '数字输入端口组态
    Private _Input_C() As String = {"00 未使用",
                                    "01 用户自定义",
                                    "02 报警静音",
                                    "03 禁止报警停机",
                                    "04 远程开机输入",
                                    "05 面板灯测试",
                                    "06 面板按键禁止",
                                    "07 1#灯反馈输入",
                                    "08 2#灯反馈输入",
                                    "09 3#灯反馈输入",
                                    "10 4#灯反馈输入",
                                    "11 1#灯控制输入",
                                    "12 2#灯控制输入",
                                    "13 3#灯控制输入",
                                    "14 4#灯控制输入",
                                    "15 保留",
                                    "16 保留",
                                    "17 保留",
                                    "18 保留",
                                    "19 紧急停机输入",
                                    "20 怠速输入",
                                    "21 保留",
                                    "22 保留",
                                    "23 保留",
                                    "24 60Hz选择",
                                    "25 保留",
                                    "26 温度高停机输入",
                                    "27 油压低停机输入",
                                    "28 冷却液液位低停机",
                                    "29 传感器1高停机输入",
                                    "30 传感器2高停机输入",
                                    "31 传感器3高停机输入",
                                    "32 传感器1低停机输入",
                                    "33 传感器2低停机输入",
                                    "34 传感器3低停机输入",
                                    "35 保留",
                                    "36 保留",
                                    "37 保留",
                                    "38 外部充电器充电失败",
                                    "39 温度高警告输入",
                                    "40 油压低警告输入",
                                    "41 燃油液位低警告输入",
                                    "42 冷却液液位低输入",
                                    "43 传感器1高警告输入",
                                    "44 传感器2高警告输入",
                                    "45 传感器3高警告输入",
                                    "46 传感器1低警告输入",
                                    "47 传感器2低警告输入",
                                    "48 传感器3低警告输入",
                                    "49 保留",
                                    "50 保留"}

    ''' <summary>
    ''' Holds 51 entries, codes 00 to 50, with the same text as _Input_C, so a label is not shared
    ''' between the two tables. The two-digit prefix of each entry equals its array index; for
    ''' example, index 27 is "27 油压低停机输入". A change to one input table has to be repeated in the
    ''' others to keep positions aligned.
    ''' </summary>
    Private _Input_TW() As String = {"00 未使用",
                                    "01 用户自定义",
                                    "02 报警静音",
                                    "03 禁止报警停机",
                                    "04 远程开机输入",
                                    "05 面板灯测试",
                                    "06 面板按键禁止",
                                    "07 1#灯反馈输入",
                                    "08 2#灯反馈输入",
                                    "09 3#灯反馈输入",
                                    "10 4#灯反馈输入",
                                    "11 1#灯控制输入",
                                    "12 2#灯控制输入",
                                    "13 3#灯控制输入",
                                    "14 4#灯控制输入",
                                    "15 保留",
                                    "16 保留",
                                    "17 保留",
                                    "18 保留",
                                    "19 紧急停机输入",
                                    "20 怠速输入",
                                    "21 保留",
                                    "22 保留",
                                    "23 保留",
                                    "24 60Hz选择",
                                    "25 保留",
                                    "26 温度高停机输入",
                                    "27 油压低停机输入",
                                    "28 冷却液液位低停机",
                                    "29 传感器1高停机输入",
                                    "30 传感器2高停机输入",
                                    "31 传感器3高停机输入",
                                    "32 传感器1低停机输入",
                                    "33 传感器2低停机输入",
                                    "34 传感器3低停机输入",
                                    "35 保留",
                                    "36 保留",
                                    "37 保留",
                                    "38 外部充电器充电失败",
                                    "39 温度高警告输入",
                                    "40 油压低警告输入",
                                    "41 燃油液位低警告输入",
                                    "42 冷却液液位低输入",
                                    "43 传感器1高警告输入",
                                    "44 传感器2高警告输入",
                                    "45 传感器3高警告输入",
                                    "46 传感器1低警告输入",
                                    "47 传感器2低警告输入",
                                    "48 传感器3低警告输入",
                                    "49 保留",
                                    "50 保留"}

    ''' <summary>
    ''' English input labels in the same 51 positions as the two Chinese tables. Index 19 is the
    ''' emergency stop entry in all three, so a consumer can switch language by swapping the array
    ''' and keep using the same index. Inserting or removing an entry here alone would shift every
    ''' later label against the Chinese tables.
    ''' </summary>
    Private _Input_E() As String = {"00 Not Used",
                                    "01 User Configured",
                                    "02 Alarm Mute",
                                    "03 Alarm inhibit",
                                    "04 Remote Start",
                                    "05 Lamp Test",
                                    "06 Panel lock",
                                    "07 1#Light Feedback In",
                                    "08 2#Light Feedback In",
                                    "09 3#Light Feedback In",
                                    "10 4#Light Feedback In",
                                    "11 1#Light Control In",
                                    "12 2#Light Control In",
                                    "13 3#Light Control In",
                                    "14 4#Light Control In",
                                    "15 Reserved",
                                    "16 Reserved",
                                    "17 Reserved",
                                    "18 Reserved",
                                    "19 Emergency Stop",
                                    "20 Idle Speed Active",
                                    "21 Reserved",
                                    "22 Reserved",
                                    "23 Reserved",
                                    "24 60Hz Active",
                                    "25 Reserved",
                                    "26 High Temp Shutdown",
                                    "27 Low Oil Press Stop",
                                    "28 Coolant Level Stop",
                                    "29 Sensor 1 High Stop",
                                    "30 Sensor 2 High Stop",
                                    "31 Sensor 3 High Stop",
                                    "32 Sensor 1 Low Stop",
                                    "33 Sensor 2 Low Stop",
                                    "34 Sensor 3 Low Stop",
                                    "35 Reserved",
                                    "36 Reserved",
                                    "37 Reserved",
                                    "38 External ChargeFail",
                                    "39 High Temp Warn",
                                    "40 Low Oil Press Warn",
                                    "41 Low Fuel Level Warn",
                                    "42 Coolant Level Warn",
                                    "43 Sensor 1 High Warn",
                                    "44 Sensor 2 High Warn",
                                    "45 Sensor 3 High Warn",
                                    "46 Sensor 1 Low Warn",
                                    "47 Sensor 2 Low Warn",
                                    "48 Sensor 3 Low Warn",
                                    "49 Reserved",
                                    "50 Reserved"}

    ''' <summary>
    ''' Output function labels, 110 entries with three-digit codes 000 to 109. Each prefix equals
    ''' its index; for example, index 34 is "034 紧急停机报警". Reserved codes keep their slots (such as
    ''' 005 to 007 and 057 to 061), so no later entry moves.
    ''' </summary>
    Private _Output_C() As String = {"000 未使用",
                                    "001 风门控制",
                                    "002 音响报警",
                                    "003 电池电压过高",
                                    "004 电池电压过低",
                                    "005 保留",
                                    "006 保留",
                                    "007 保留",
                                    "008 起动继电器输出",
                                    "009 燃油继电器输出",
                                    "010 自动开机有效",
                                    "011 充电失败",
                                    "012 保留",
                                    "013 保留",
                                    "014 保留",
                                    "015 保留",
                                    "016 公共欠频过频停机报警",
                                    "017 公共欠频过频警告报警",
                                    "018 公共欠压过压停机报警",
                                    "019 公共欠压过压警告报警",
                                    "020 公共报警",
                                    "021 公共跳闸报警",
                                    "022 公共停机报警",
                                    "023 公共警告报警",
                                    "024 高温度警告",
                                    "025 高温度停机报警",
                                    "026 散热延时正在进行",
                                    "027 保留",
                                    "028 输入口1有效",
                                    "029 输入口2有效",
                                    "030 输入口3有效",
                                    "031 输入口4有效",
                                    "032 输入口5有效",
                                    "033 保留",
                                    "034 紧急停机报警",
                                    "035 得电停机输出",
                                    "036 起动失败报警",
                                    "037 燃油泵控制",
                                    "038 发电有效",
                                    "039 发电过频警告",
                                    "040 发电过频停机报警",
                                    "041 发电过压警告",
                                    "042 发电过压停机",
                                    "043 发电欠频警告",
                                    "044 发电欠频停机",
                                    "045 发电欠压警告",
                                    "046 发电欠压停机",
                                    "047 百叶窗控制",
                                    "048 低燃油位",
                                    "049 速度信号丢失",
                                    "050 ECU 停机",
                                    "051 ECU 电源",
                                    "052 ECU 警告报警",
                                    "053 ECU 报警停机",
                                    "054 ECU 通信失败停机",
                                    "055 低油压警告",
                                    "056 低油压停机",
                                    "057 保留",
                                    "058 保留",
                                    "059 保留",
                                    "060 保留",
                                    "061 保留",
                                    "062 过流警告",
                                    "063 过流跳闸",
                                    "064 超速警告",
                                    "065 超速停机报警",
                                    "066 预热到起动开始",
                                    "067 预热到起动结束",
                                    "068 预热到暖机结束",
                                    "069 预热到安全运行结束",
                                    "070 保留",
                                    "071 保留",
                                    "072 系统在自动模式",
                                    "073 系统在手动模式",
                                    "074 系统在停机模式",
                                    "075 欠速警告",
                                    "076 欠速停机",
                                    "077 保留",
                                    "078 怠速/高速控制",
                                    "079 预供油输出",
                                    "080 升速输出",
                                    "081 充磁输出",
                                    "082 降速输出",
                                    "083 机油预润滑输出",
                                    "084 保留",
                                    "085 闪光灯输出",
                                    "086 声音警告输出",
                                    "087 遥控输出口",
                                    "088 保留",
                                    "089 传感器1开路警告",
                                    "090 传感器1高警告",
                                    "091 传感器1低警告",
                                    "092 传感器1高停机",
                                    "093 传感器1低停机",
                                    "094 传感器2开路警告",
                                    "095 传感器2高警告",
                                    "096 传感器2低警告",
                                    "097 传感器2高停机",
                                    "098 传感器2低停机",
                                    "099 传感器3开路警告",
                                    "100 传感器3高警告",
                                    "101 传感器3低警告",
                                    "102 传感器3高停机",
                                    "103 传感器3低停机",
                                    "104 升速脉冲输出",
                                    "105 降速脉冲输出",
                                    "106 1#灯输出",
                                    "107 2#灯输出",
                                    "108 3#灯输出",
                                    "109 4#灯输出"}

    ''' <summary>
    ''' Same 110 labels and order as _Output_C, kept as a separate array. Output_TW returns this
    ''' one, so edits made to _Output_C do not show through here.
    ''' </summary>
    Private _Output_TW() As String = {"000 未使用",
                                    "001 风门控制",
                                    "002 音响报警",
                                    "003 电池电压过高",
                                    "004 电池电压过低",
                                    "005 保留",
                                    "006 保留",
                                    "007 保留",
                                    "008 起动继电器输出",
                                    "009 燃油继电器输出",
                                    "010 自动开机有效",
                                    "011 充电失败",
                                    "012 保留",
                                    "013 保留",
                                    "014 保留",
                                    "015 保留",
                                    "016 公共欠频过频停机报警",
                                    "017 公共欠频过频警告报警",
                                    "018 公共欠压过压停机报警",
                                    "019 公共欠压过压警告报警",
                                    "020 公共报警",
                                    "021 公共跳闸报警",
                                    "022 公共停机报警",
                                    "023 公共警告报警",
                                    "024 高温度警告",
                                    "025 高温度停机报警",
                                    "026 散热延时正在进行",
                                    "027 保留",
                                    "028 输入口1有效",
                                    "029 输入口2有效",
                                    "030 输入口3有效",
                                    "031 输入口4有效",
                                    "032 输入口5有效",
                                    "033 保留",
                                    "034 紧急停机报警",
                                    "035 得电停机输出",
                                    "036 起动失败报警",
                                    "037 燃油泵控制",
                                    "038 发电有效",
                                    "039 发电过频警告",
                                    "040 发电过频停机报警",
                                    "041 发电过压警告",
                                    "042 发电过压停机",
                                    "043 发电欠频警告",
                                    "044 发电欠频停机",
                                    "045 发电欠压警告",
                                    "046 发电欠压停机",
                                    "047 百叶窗控制",
                                    "048 低燃油位",
                                    "049 速度信号丢失",
                                    "050 ECU 停机",
                                    "051 ECU 电源",
                                    "052 ECU 警告报警",
                                    "053 ECU 报警停机",
                                    "054 ECU 通信失败停机",
                                    "055 低油压警告",
                                    "056 低油压停机",
                                    "057 保留",
                                    "058 保留",
                                    "059 保留",
                                    "060 保留",
                                    "061 保留",
                                    "062 过流警告",
                                    "063 过流跳闸",
                                    "064 超速警告",
                                    "065 超速停机报警",
                                    "066 预热到起动开始",
                                    "067 预热到起动结束",
                                    "068 预热到暖机结束",
                                    "069 预热到安全运行结束",
                                    "070 保留",
                                    "071 保留",
                                    "072 系统在自动模式",
                                    "073 系统在手动模式",
                                    "074 系统在停机模式",
                                    "075 欠速警告",
                                    "076 欠速停机",
                                    "077 保留",
                                    "078 怠速/高速控制",
                                    "079 预供油输出",
                                    "080 升速输出",
                                    "081 充磁输出",
                                    "082 降速输出",
                                    "083 机油预润滑输出",
                                    "084 保留",
                                    "085 闪光灯输出",
                                    "086 声音警告输出",
                                    "087 遥控输出口",
                                    "088 保留",
                                    "089 传感器1开路警告",
                                    "090 传感器1高警告",
                                    "091 传感器1低警告",
                                    "092 传感器1高停机",
                                    "093 传感器1低停机",
                                    "094 传感器2开路警告",
                                    "095 传感器2高警告",
                                    "096 传感器2低警告",
                                    "097 传感器2高停机",
                                    "098 传感器2低停机",
                                    "099 传感器3开路警告",
                                    "100 传感器3高警告",
                                    "101 传感器3低警告",
                                    "102 传感器3高停机",
                                    "103 传感器3低停机",
                                    "104 升速脉冲输出",
                                    "105 降速脉冲输出",
                                    "106 1#灯输出",
                                    "107 2#灯输出",
                                    "108 3#灯输出",
                                    "109 4#灯输出"}

    ''' <summary>
    ''' English output labels aligned index for index with the two Chinese tables. Position 63 holds
    ''' "063 Overcurrent trip" here and the matching over-current trip text in _Output_C. Both
    ''' tables must keep exactly 110 entries for codes up to 109 to resolve.
    ''' </summary>
    Private _Output_E() As String = {"000 Not Used",
                                    "001 Air flap relay",
                                    "002 Audible alarm",
                                    "003 Battery high volts",
                                    "004 Battery low volts",
                                    "005 Reserved",
                                    "006 Reserved",
                                    "007 Reserved",
                                    "008 Start rellay output",
                                    "009 Fuel relay output",
                                    "010 Calling for scheduled run",
                                    "011 Charging alternator failure",
                                    "012 Reserved",
                                    "013 Reserved",
                                    "014 Reserved",
                                    "015 Reserved",
                                    "016 Common under freq.shutdown",
                                    "017 Common under freq.WARN",
                                    "018 Common under voltage shutdown",
                                    "019 Common under voltage WARN",
                                    "020 Common alarm",
                                    "021 Common electrical trip alarm",
                                    "022 Common shutdown alarm",
                                    "023 Common WARN alarm",
                                    "024 Coolant temp high pre-alarm",
                                    "025 Coolant temp high shutdown",
                                    "026 Cooling timer in progress",
                                    "027 Reserved",
                                    "028 Digital input 1 active",
                                    "029 Digital input 2 active",
                                    "030 Digital input 3 active",
                                    "031 Digital input 4 active",
                                    "032 Digital input 5 active",
                                    "033 Reserved",
                                    "034 Emergency Stop",
                                    "035 Energise to stop",
                                    "036 Fail to start",
                                    "037 Fuel pump control",
                                    "038 Generator available",
                                    "039 Generator high freq pre-alarm",
                                    "040 Generator high freq shutdown",
                                    "041 Generator high voltage pre-alarm",
                                    "042 Generator high voltage shutdown",
                                    "043 Generator low freq pre-alarm",
                                    "044 Generator low freq shutdown",
                                    "045 Generator low voltage pre-alarm",
                                    "046 Generator low voltage shutdown",
                                    "047 Louvre control",
                                    "048 Low fuel level",
                                    "049 Loss of speed",
                                    "050 ECU Stop",
                                    "051 ECU Power",
                                    "052 ECU Warn",
                                    "053 ECU Shutdown",
                                    "054 ECU Com Fail",
                                    "055 Oil pressure low pre-alarm",
                                    "056 Oil pressure low shutdown",
                                    "057 Reserved",
                                    "058 Reserved",
                                    "059 Reserved",
                                    "060 Reserved",
                                    "061 Reserved",
                                    "062 Overcurrent pre-alarm",
                                    "063 Overcurrent trip",
                                    "064 Overspeed pre-alarm",
                                    "065 Overspeed shutdown",
                                    "066 Preheat (during pre-heat timer)",
                                    "067 Preheat (until end of crank)",
                                    "068 Preheat (until end of WARM timer)",
                                    "069 Preheat (until safety on)",
                                    "070 Reserved",
                                    "071 Reserved",
                                    "072 System in auto mode",
                                    "073 System in manual mode",
                                    "074 System in stop mode",
                                    "075 Underspeed pre-alarm",
                                    "076 Underspennd shutdown",
                                    "077 Reserved",
                                    "078 Idle control",
                                    "079 Oil Pre-supply",
                                    "080 Raise speed enegised",
                                    "081 Excite generator",
                                    "082 Drop speed enegised",
                                    "083 Preset to lubricate",
                                    "084 Reserved",
                                    "085 Strobe light",
                                    "086 Audible warn",
                                    "087 Remote PC Output",
                                    "088 Reserved",
                                    "089 Sensor 1 Open Warn",
                                    "090 Sensor 1 High Warn",
                                    "091 Sensor 1 Low Warn",
                                    "092 Sensor 1 High Stop",
                                    "093 Sensor 1 Low Stop",
                                    "094 Sensor 2 Open Warn",
                                    "095 Sensor 2 High Warn",
                                    "096 Sensor 2 Low Warn",
                                    "097 Sensor 2 High Stop",
                                    "098 Sensor 2 Low Stop",
                                    "099 Sensor 3 Open Warn",
                                    "100 Sensor 3 High Warn",
                                    "101 Sensor 3 Low Warn",
                                    "102 Sensor 3 High Stop",
                                    "103 Sensor 3 Low Stop",
                                    "104 Rise Speed Pulse",
                                    "105 Drop Speed Pulse",
                                    "106 1#Light Output",
                                    "107 2#Light Output",
                                    "108 3#Light Output",
                                    "109 4#Light Output"}

    ''' <summary>
    ''' Eleven ATS state labels with no numeric prefix, unlike the input and output tables. The
    ''' array position is the only link between a state value and its text, so the order itself
    ''' carries meaning.
    ''' </summary>
    Private _ATSState_C() As String = {"负载断开",
                                       "市电带载",
                                       "发电带载",
                                       "分闸",
                                       "开关转换",
                                       "市电合闸",
                                       "发电合闸",
                                       "等待分闸",
                                       "等待发电合闸",
                                       "等待市电合闸",
                                       "正常"}

    ''' <summary>
    ''' The same eleven states written in traditional characters, in the order of _ATSState_C. Index
    ''' 10 is the last entry here and in both other ATS tables.
    ''' </summary>
    Private _ATSState_TW() As String = {"負載斷開",
                                       "市電帶載",
                                       "發電帶載",
                                       "分閘",
                                       "開關轉換",
                                       "市電合閘",
                                       "發電合閘",
                                       "等待分閘",
                                       "等待發電合閘",
                                       "等待市電合閘",
                                       "正常"}

    ''' <summary>
    ''' English ATS state labels in the same eleven positions. For example, index 3 is "Breaker
    ''' Opening", matching the opening entry at index 3 of the Chinese tables. Reordering any one of
    ''' the three tables breaks that match.
    ''' </summary>
    Private _ATSState_E() As String = {"Close Load",
                                       "Mains Load",
                                       "Gen Load",
                                       "Breaker Opening",
                                       "Transfer Rest",
                                       "Mains Breaker Closed",
                                       "Gen Breaker Closed",
                                       "Wait Opening",
                                       "Wait Gen Close",
                                       "Wait Mains Close",
                                       "Normal"}

    'Sensor Set 
    Private _Pressure_C() As String = {"0 不使用",
                                       "1 数字输入低有效",
                                       "2 数字输入高有效",
                                       "3 用户自定义",
                                       "4 VDO 5 bar",
                                       "5 VDO 10 bar",
                                       "6 Datcon 5 bar",
                                       "7 Datcon 10 bar",
                                       "8 Datcon 7 bar",
                                       "9 SGX 10 bar",
                                       "10 CMB812",
                                       "11 SGH 10 bar",
                                       "12 Curtis",
                                       "13 SGD 10 bar",
                                       "14 保留",
                                       "15 保留"}

    ''' <summary>
    ''' Pressure sensor curve labels with the same 16 entries as _Pressure_C, codes 0 to 15. These
    ''' prefixes are not zero-padded, so "10 CMB812" sits at index 10 with a two-digit prefix while
    ''' index 4 has a one-digit prefix. Code 0 means unused, 1 and 2 are digital modes, 3 is user
    ''' defined, 4 to 13 are named curves, and 14 and 15 are reserved.
    ''' </summary>
    Private _Pressure_TW() As String = {"0 不使用",
                                       "1 数字输入低有效",
                                       "2 数字输入高有效",
                                       "3 用户自定义",
                                       "4 VDO 5 bar",
                                       "5 VDO 10 bar",
                                       "6 Datcon 5 bar",
                                       "7 Datcon 10 bar",
                                       "8 Datcon 7 bar",
                                       "9 SGX 10 bar",
                                       "10 CMB812",
                                       "11 SGH 10 bar",
                                       "12 Curtis",
                                       "13 SGD 10 bar",
                                       "14 保留",
                                       "15 保留"}

    ''' <summary>
    ''' English pressure labels in the same 16 positions. Entries 1 and 2 describe the digital
    ''' contact in terms of low pressure, where the Chinese tables speak of low- and high-active
    ''' inputs. The indices still match one for one.
    ''' </summary>
    Private _Pressure_E() As String = {"0 Not Used",
                                       "1 Digital closed for low pressure",
                                       "2 Digital open for low pressure",
                                       "3 User defined",
                                       "4 VDO 5 bar",
                                       "5 VDO 10 bar",
                                       "6 Datcon 5 bar",
                                       "7 Datcon 10 bar",
                                       "8 Datcon 7 bar",
                                       "9 SGX 10 bar",
                                       "10 CMB812",
                                       "11 SGH 10 bar",
                                       "12 Curtis",
                                       "13 SGD 10 bar",
                                       "14 Reserved",
                                       "15 Reserved"}


    ''' <summary>
    ''' Temperature sensor curve labels, 16 entries with codes 0 to 15. They share the 0 to 3 layout
    ''' of the pressure table (unused, two digital modes, user defined). Named curves fill 4 to 12,
    ''' ending with "12 Pt100", and 13 to 15 are reserved, so a code means different things in the
    ''' pressure and temperature tables.
    ''' </summary>
    Private _Temperature_C() As String = {"0 不使用",
                                        "1 数字输入低有效",
                                        "2 数字输入高有效",
                                        "3 用户自定义",
                                        "4 VDO 120 degrees C",
                                        "5 Datcon high",
                                        "6 Datcon low",
                                        "7 SGX 120 degrees C",
                                        "8 Cummins",
                                        "9 SGH 120 degrees C",
                                        "10 Curtis",
                                        "11 SGD 120 degrees C",
                                        "12 Pt100",
                                        "13 保留",
                                        "14 保留",
                                        "15 保留"}

    ''' <summary>
    ''' Same 16 temperature entries and order as _Temperature_C, kept as its own array so that
    ''' Temperature_TW has a table to return.
    ''' </summary>
    Private _Temperature_TW() As String = {"0 不使用",
                                        "1 数字输入低有效",
                                        "2 数字输入高有效",
                                        "3 用户自定义",
                                        "4 VDO 120 degrees C",
                                        "5 Datcon high",
                                        "6 Datcon low",
                                        "7 SGX 120 degrees C",
                                        "8 Cummins",
                                        "9 SGH 120 degrees C",
                                        "10 Curtis",
                                        "11 SGD 120 degrees C",
                                        "12 Pt100",
                                        "13 保留",
                                        "14 保留",
                                        "15 保留"}


    ''' <summary>
    ''' English temperature labels aligned with the Chinese tables. Entries 1 and 2 describe the
    ''' digital contact in terms of high temperature. Index 12 is "12 Pt100" in all three tables.
    ''' </summary>
    Private _Temperature_E() As String = {"0 Not Used",
                                        "1 Digital closed for high temperature",
                                        "2 Digital open for high temperature",
                                        "3 User Defined",
                                        "4 VDO 120 degrees C",
                                        "5 Datcon high",
                                        "6 Datcon low",
                                        "7 SGX 120 degrees C",
                                        "8 Cummins",
                                        "9 SGH 120 degrees C",
                                        "10 Curtis",
                                        "11 SGD 120 degrees C",
                                        "12 Pt100",
                                        "13 Reserved",
                                        "14 Reserved",
                                        "15 Reserved"}

    ''' <summary>
    ''' Returns the 51-entry Chinese input table. The suffix test still runs, so _ConName must not
    ''' be Nothing. For example, a name "ALC404-10" takes the first branch and "ALC404" takes the
    ''' Else branch, and both get _Input_C.
    ''' </summary>
    Public Overrides ReadOnly Property Input_C() As String()
        Get
            ' String.EndsWith(String) compares using the current culture and is case-sensitive.
            ' The suffix here is digits only, so casing has no effect.
            If _ConName.EndsWith("10") Then
                Return _Input_C
            Else
                Return _Input_C
            End If
        End Get

    End Property

    ''' <summary>
    ''' Same pattern as Input_C, returning _Input_TW. It throws if the name is still Nothing.
    ''' </summary>
    Public Overrides ReadOnly Property Input_TW() As String()
        Get
            ' A name of exactly "10" also matches, because EndsWith accepts a suffix that equals
            ' the whole string.
            If _ConName.EndsWith("10") Then
                Return _Input_TW
            Else
                Return _Input_TW
            End If
        End Get

    End Property

    ''' <summary>
    ''' Returns the English input table. It depends on _ConName in the same way as the other input
    ''' getters.
    ''' </summary>
    Public Overrides ReadOnly Property Input_E() As String()
        Get
            ' Either outcome returns _Input_E, so code that reads Input_E gets the same array
            ' reference each time for this instance.
            If _ConName.EndsWith("10") Then
                Return _Input_E
            Else
                Return _Input_E
            End If
        End Get

    End Property

    ''' <summary>
    ''' Tests "20" before "10". A name ending in "20" never reaches the second test, and any other
    ''' name reaches the Else branch. Every branch returns _Output_C, the 110-entry table.
    ''' </summary>
    Public Overrides ReadOnly Property Output_C() As String()
        Get
            ' Evaluated first, so it throws if _ConName is Nothing, before any array is chosen.
            If _ConName.EndsWith("20") Then
                Return _Output_C
            ElseIf _ConName.EndsWith("10") Then
                Return _Output_C
            Else
                Return _Output_C
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same branch layout as Output_C, returning _Output_TW on every path.
    ''' </summary>
    Public Overrides ReadOnly Property Output_TW() As String()
        Get
            ' Again the first place a Nothing name would fail for this getter.
            If _ConName.EndsWith("20") Then
                Return _Output_TW
            ElseIf _ConName.EndsWith("10") Then
                Return _Output_TW
            Else
                Return _Output_TW
            End If
        End Get
    End Property

    ''' <summary>
    ''' Unlike the other output getters, this reads Define.InitValue(0) instead of _ConName. It
    ''' therefore does not depend on ConName having been set, but it does depend on that value being
    ''' readable when the getter runs. All three branches return _Output_E.
    ''' </summary>
    Public Overrides ReadOnly Property Output_E() As String()
        Get
            ' Define.InitValue(0) is read again in the ElseIf test, so a name ending in "10"
            ' causes two reads before a branch is chosen.
            If Define.InitValue(0).EndsWith("20") Then
                Return _Output_E
            ElseIf Define.InitValue(0).EndsWith("10") Then
                Return _Output_E
            Else
                Return _Output_E
            End If
        End Get

    End Property

    ''' <summary>
    ''' Returns the eleven-entry ATS table directly, with no condition and no use of _ConName. It
    ''' can be read right after the parameterless constructor. The caller receives the field's array
    ''' itself, so writing into it changes what every later read on this instance returns.
    ''' </summary>
    Public Overrides ReadOnly Property ATSState_C() As String()
        Get
            Return _ATSState_C
        End Get
    End Property
    ''' <summary>
    ''' Unconditional, like ATSState_C. It hands back the traditional-character ATS array by
    ''' reference.
    ''' </summary>
    Public Overrides ReadOnly Property ATSState_TW() As String()
        Get
            Return _ATSState_TW
        End Get
    End Property
    ''' <summary>
    ''' Unconditional English ATS table. A state index valid for one ATS getter is valid for all
    ''' three because each has eleven entries.
    ''' </summary>
    Public Overrides ReadOnly Property ATSState_E() As String()
        Get
            Return _ATSState_E
        End Get
    End Property

    ''' <summary>
    ''' Returns the 16-entry Chinese pressure table by reference, without checking the controller
    ''' name.
    ''' </summary>
    Public Overrides ReadOnly Property Pressure_C() As String()
        Get
            Return _Pressure_C
        End Get
    End Property
    ''' <summary>
    ''' Returns the _Pressure_TW array. The contents match _Pressure_C, but it is a separate array
    ''' object.
    ''' </summary>
    Public Overrides ReadOnly Property Pressure_TW() As String()
        Get
            Return _Pressure_TW
        End Get
    End Property

    ''' <summary>
    ''' English pressure table. Valid indices are 0 to 15; anything outside that range raises
    ''' IndexOutOfRangeException in the caller's lookup.
    ''' </summary>
    Public Overrides ReadOnly Property Pressure_E() As String()
        Get
            Return _Pressure_E
        End Get
    End Property

    ''' <summary>
    ''' Returns the 16-entry Chinese temperature table by reference, with no suffix test.
    ''' </summary>
    Public Overrides ReadOnly Property Temperature_C() As String()
        Get
            Return _Temperature_C
        End Get

    End Property
    ''' <summary>
    ''' Returns _Temperature_TW. Its labels match _Temperature_C position for position.
    ''' </summary>
    Public Overrides ReadOnly Property Temperature_TW() As String()
        Get
            Return _Temperature_TW
        End Get

    End Property

    ''' <summary>
    ''' English temperature table. A sensor code read from a device maps directly to an index here;
    ''' for example, code 12 gives "12 Pt100".
    ''' </summary>
    Public Overrides ReadOnly Property Temperature_E() As String()
        Get
            Return _Temperature_E
        End Get
    End Property

End Class
