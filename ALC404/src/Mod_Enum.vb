''' <summary>
''' Declares shared numeric constants and enumerations: base addresses of buffer blocks, plus
''' enumerations whose implicit zero-based values act as field offsets or bit positions inside those
''' blocks. Most enumerations end with a 总数 member. Visual Basic numbers members one after another
''' from zero, so 总数 always equals the count of members above it, and it can size a buffer or bound
''' a loop without a separate constant. Several groups mirror each other. Input_Config,
''' Output_Config and Sensor_Config repeat inside the flat ALC404_Config_* enumerations, and the
''' eight-entry alarm enumerations line up with the JianKong slot list and with the Log order.
''' Nothing here runs code, and the only mutable state is Addr_JianKong.
''' </summary>
Module Mod_Enum


    ''' <summary>
    ''' This is the only field in the module that is not a constant. It starts at 0 and any code in
    ''' the project may reassign it, so readers get whatever value was last stored rather than a
    ''' fixed address.
    ''' </summary>
    Public Addr_JianKong As UShort = 0
    ''' <summary>
    ''' 768 is &amp;H300. The ModuleInfo_Fun04 enumeration of the same name has 16 entries, so its
    ''' 总数 is 16.
    ''' </summary>
    Public Const Addr_ModuleInfo_Fun04 As UInt32 = 768

#Region "--------------------------用户缓冲区Main_UserArea地址分配--数据监视------------------------"
    ''' <summary>
    ''' 1280 is &amp;H500, which sits below every parameter base from StateAddr (&amp;H1000) upward.
    ''' </summary>
    Public Const Monitor_ALC404Addr As UInt16 = 1280  'ALC404数据监视

#End Region
#Region "--------------------------用户缓冲区Main_UserArea地址分配--参数配置------------------------"
    ''' <summary>
    ''' 保存
    ''' </summary>
    ''' <remarks></remarks>
    Public Const StateAddr As UInt32 = &H1000               '通用设置
    ''' <summary>
    ''' These bases step by &amp;H100 (256) from StateAddr. The largest flat configuration
    ''' enumeration, ALC404_Config_Sensor, has 108 entries, fewer than that spacing.
    ''' </summary>
    Public Const EngineAddr As UInt32 = &H1100              '发动机
    Public Const GeneratorAddr As UInt32 = &H1200           '电池
    Public Const LoadAddr As UInt32 = &H1300                '负载
    Public Const ModuleAddr As UInt32 = &H1400              '模块
    Public Const SensorAddr As UInt32 = &H1500              '传感器
    Public Const InputAddr As UInt32 = &H1600               '开关量输入
    Public Const OutputAddr As UInt32 = &H1700               '开关量输出
    Public Const ScheduledAddr As UInt32 = &H1800           '定时开关机/日出日落开关机
    ''' <summary>
    ''' Unlike its UInt32 neighbours, this is declared UInt16. Visual Basic widens it when it is
    ''' combined with a UInt32 constant, so such sums come out as UInt32.
    ''' </summary>
    Public Const CompanyJZAddr As UInt16 = &H1900         '系统修正值
    ''' <summary>
    ''' 8192 written in hexadecimal is &amp;H2000, outside the run of &amp;H100-stepped bases that
    ''' ends at &amp;H1900.
    ''' </summary>
    Public Const SUN_Addr As UInt16 = 8192      '日出日落地址
#End Region

#Region "--------------------------用户缓冲区Main_UserArea地址分配--电力参数------------------------"
    ''' <summary>
    ''' These bases are far apart: &amp;H3000 and &amp;H6000 leave &amp;H3000 between them, and
    ''' strings start at &amp;H8000.
    ''' </summary>
    Public Const MainsAddr As UInt32 = &H3000   '市电参数地址
    Public Const EventAddr As UInt32 = &H6000   '事件列表地址
    ''' <summary>
    ''' The two string tables sit &amp;H1000 apart (&amp;H8000 and &amp;H9000). The SPN strings sit
    ''' &amp;H800 into each table (&amp;H8800 and &amp;H9800), so one offset works for both.
    ''' </summary>
    Public Const StringAddr As UInt32 = &H8000   '字符串地址
    Public Const StringAddr_US As UInt32 = &H9000   '字符串地址

    Public Const StringAddrSPN As UInt32 = &H8800 'SPN字符串地址
    Public Const StringAddrSPN_US As UInt32 = &H9800   'SPN字符串地址
    ''' <summary>
    ''' The write addresses are separate values, &amp;H501 and &amp;H601, &amp;H100 apart, and are
    ''' not derived from the read bases above.
    ''' </summary>
    Public Const StringAddrSPN_Write As UInt32 = &H501   'SPN字符串地址写
    Public Const StringAddrSPN_US_Write As UInt32 = &H601   'SPN字符串地址写

#End Region
#Region "------------------------------------------------------------------------------------------"
    '上下限选择【01H:上限 00H:下限】
    '满量程和零点是根据不同机型设置的，一般满量程设测量范围的最大值，零点设测量下限
    '机油压力：满量程A，零点A      （默认10，0）
    '充电机电压：满量程B，零点B    （默认36，0）
    '燃油液位：满量程C，零点C       (默认90，0）
    '冷却液液位：满量程D，零点D     (默认90，0）
    '冷却液温度：满量程E，零点E     (默认130，0）
    '探针传感器1：满量程F，零点F
    '探针传感器2：满量程G，零点G
    '探针传感器3：满量程H，零点H
    '探头传感器1：满量程I，零点I
    '探头传感器2：满量程J，零点J
    '探头传感器3：满量程K，零点K

    '******************************************
    '警告水温阈值与压力值之间的曲线换算公式
    '一般活塞式，恒速型y=0.1042x1.7489
    '(水温=0.1042*水温阈值^1.7489)
    '一般活塞式，调速型=0.0903x1.779
    '(水温=0.0903*水温阈值^1.779)
    '涡轮增压式，恒速型=0.1154x1.6889
    '(水温=0.1154*水温阈值^1.6889)
    '涡轮增压式，调速型=0.0723x1.8436
    '(水温=0.0723*水温阈值^1.8436)
    '大功率，中速涡轮增压型=0.1224x1.631
    '(水温=0.1224*水温阈值^1.631)
#End Region

    ''' <summary>
    ''' Twelve slots: Name1 is 0, SPN10 is 11 and 总数 is 12.
    ''' </summary>
    Public Enum StringSPN_Config
        Name1
        Name2
        SPN1
        SPN2
        SPN3
        SPN4
        SPN5
        SPN6
        SPN7
        SPN8
        SPN9
        SPN10
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Blank lines between members do not affect numbering, so CityNameDepict is 9 and 总数 is 10.
    ''' </summary>
    Public Enum String_Config
        ALC404_Input1

        ALC404_Input2

        ALC404_Input3

        ALC404_Input4

        ALC404_Input5

        ALC404_Sensor1

        ALC404_Sensor2

        ALC404_Sensor3

        Machinedepict1

        CityNameDepict

        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Ten slots numbered 0 to 9, with 总数 10, the same count as String_Config.
    ''' </summary>
    Public Enum String_Set
        字符串1
        字符串2
        字符串3
        字符串4
        字符串5
        字符串6
        字符串7
        字符串8
        字符串9
        字符串10

        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Name entries take 0 to 9, version entries 10 to 14 and 模块型号 15, so 总数 is 16.
    ''' </summary>
    Public Enum ModuleInfo_Fun04
        模块名称1
        模块名称2
        模块名称3
        模块名称4
        模块名称5
        模块名称6
        模块名称7
        模块名称8
        模块名称9
        模块名称10
        版本号1
        版本号2
        版本号3
        版本号4
        版本号5
        模块型号
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' The two English-named entries follow six Chinese-named ones, so DeepSleepMode_enable is 6,
    ''' DeepSleepMode_delay is 7 and 总数 is 8.
    ''' </summary>
    Public Enum ALC404_Config_module
        设备地址
        语言选择
        开机模式选择
        口令设置
        开机界面使能
        开机界面延时
        DeepSleepMode_enable
        DeepSleepMode_delay
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' The blank line after 停机怠速时间 does not break numbering, so 得电停机时间 is 10 and 总数 is 18.
    ''' </summary>
    Public Enum ALC404_Config_state
        开机延时
        停机延时
        预热时间
        起动时间
        起动间隔时间
        安全运行时间
        开机怠速时间
        高速暖机时间
        高速散热时间
        停机怠速时间

        得电停机时间
        机组停稳时间
        音响报警时间
        灯输出间隔时间
        升速脉冲输出时间
        降速脉冲输出时间
        燃油输出时间
        保留1
        总数  'ucNum
    End Enum


    ''' <summary>
    ''' The first slot is reserved, so 发动机类型 is 1, and the last entry, 机油压力低停机延时值, is 79, giving 总数
    ''' 80. Warning groups here use four entries (enable, threshold, return, delay) while shutdown
    ''' groups use three. For example, 欠速停机 spans 39 to 41 and 欠速警告 spans 42 to 45, which matters
    ''' when counting offsets by hand.
    ''' </summary>
    Public Enum ALC404_Config_engine
        保留0
        发动机类型
        ''' <summary>
        ''' This entry sits at 2, so every later position depends on it; 电池额定电压, for instance, is
        ''' 17. Adding or removing any entry above the end shifts all following offsets and 总数.
        ''' </summary>
        SPN报警版本选择
        发动机齿数
        带载转速
        额定转速
        快速带载使能
        起动次数
        起动成功条件
        起动成功发电频率值
        起动成功发电转速值
        起动油压检测选择
        启动成功油压
        起动直流电压检测选择
        起动成功直流电压
        保留1
        保留2
        电池额定电压
        充电失败使能选择
        充电失败阈值百分比
        充电失败警告返回阈值百分比
        充电失败警告延时值
        电池欠压警告使能选择
        电池欠压警告阈值百分比
        电池欠压警告返回阈值百分比
        电池欠压警告延时值
        电池过压警告使能选择
        电池过压警告阈值百分比
        电池过压警告返回阈值百分比
        电池过压警告延时值
        电池欠压开机有效范围
        电池欠压开机最长充电时间
        电池欠压开机阈值百分比
        电池组电压正常停机阈值百分比
        电池电压恢复正常后涓流充电开机时间
        电池组欠压开机带载使能
        电池欠压开机警告延时
        电池欠压开机延时
        电池欠压开机保留2
        欠速停机使能
        欠速停机阈值
        欠速停机延时
        欠速警告使能选择
        欠速警告阈值百分比
        欠速警告返回阈值百分比
        欠速警告延时值
        超速警告使能选择
        超速警告阈值百分比
        超速警告返回阈值百分比
        超速警告延时值
        超速停机使能
        超速停机阈值
        超速停机延时
        速度丢失延时
        速度丢失动作
        超速过冲比
        超速过冲延时
        油压传感器关联
        液位传感器关联
        温度传感器关联
        油箱容积使能
        油箱容积
        燃油泵控制使能选择
        燃油泵开启液位
        燃油泵关闭液位
        燃油泵最长开启时间
        水温高警告使能
        水温高警告阈值
        水温高警告返回值
        水温高警告延时值
        水温高停机使能
        水温高停机阈值
        水温高停机延时值
        机油压力低警告使能
        机油压力低警告阈值
        机油压力低警告返回值
        机油压力低警告延时值
        机油压力低停机使能
        机油压力低停机阈值
        机油压力低停机延时值
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Twelve setup entries take 0 to 11. Four shutdown groups of three take 12 to 23, and four
    ''' warning groups of four take 24 to 39, so 总数 is 40.
    ''' </summary>
    Public Enum ALC404_Config_generator
        发电机类型
        直流发电机组检测交流使能
        发电机极数
        发电额定电压
        发电额定频率
        发电带载电压
        发电带载电流
        发电带载频率
        直流发电机组交流线制
        电压互感器设置使能选择
        电压互感器初级电压
        电压互感器次级电压
        发电过压停机使能
        发电过压停机阈值
        发电过压停机延时
        发电欠压停机使能
        发电欠压停机阈值
        发电欠压停机延时
        发电过频停机使能
        发电过频停机阈值
        发电过频停机延时
        发电欠频停机使能
        发电欠频停机阈值
        发电欠频停机延时
        发电过压警告使能选择
        发电过压警告阈值百分比
        发电过压警告返回阈值百分比
        发电过压警告延时值
        发电欠压警告使能选择
        发电欠压警告阈值百分比
        发电欠压警告返回阈值百分比
        发电欠压警告延时值
        发电过频警告使能选择
        发电过频警告阈值百分比
        发电过频警告返回阈值百分比
        发电过频警告延时值
        发电欠频警告使能选择
        发电欠频警告阈值百分比
        发电欠频警告返回阈值百分比
        发电欠频警告延时值
        总数  'ucNum

    End Enum


    ''' <summary>
    ''' Nineteen entries numbered 0 to 18, so 总数 is 19.
    ''' </summary>
    Public Enum ALC404_Config_load
        电流互感器变比
        额定满载电流
        过流保护检测使能
        过流百分比
        过流动作
        过流延时类型
        过流延时值
        过流延时倍率
        灯塔总数
        单灯额定电流
        液位过低后允许打开的灯个数
        燃油位下降关灯使能
        关灯燃油位阈值
        恢复开灯燃油位阈值
        燃油位下降关灯延时
        灯故障检测使能
        灯故障阈值
        灯故障延时
        灯故障动作
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' A reserved slot takes 5, so 电压互感器设置使能选择 is 6 and 总数 is 25.
    ''' </summary>
    Public Enum ALC404_Config_mains
        市电供电类型
        市电额定电压
        市电额定频率
        市电正常延时
        市电异常延时
        保留0
        电压互感器设置使能选择
        电压互感器初级电压
        电压互感器次级电压
        市电过压警告使能选择
        市电过压警告阈值百分比
        市电过压警告返回阈值百分比
        市电过压警告延时值
        市电欠压警告使能选择
        市电欠压警告阈值百分比
        市电欠压警告返回阈值百分比
        市电欠压警告延时值
        市电过频警告使能选择
        市电过频警告阈值百分比
        市电过频警告返回阈值百分比
        市电过频警告延时值
        市电欠频警告使能选择
        市电欠频警告阈值百分比
        市电欠频警告返回阈值百分比
        市电欠频警告延时值
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' This enumeration has only two members and no 总数, so code that sizes by a count member cannot
    ''' use it. 城市选择 is 0 here but 55 in ALC404_Config_Scheduled.
    ''' </summary>
    Public Enum ALC404_Config_Sun
        城市选择
        日落_日出时间延时
    End Enum

    ''' <summary>
    ''' Six scheduling entries take 0 to 5, then sixteen custom groups of three begin at 6. Group n
    ''' therefore starts at 6 + 3·(n−1); for n = 16 that is 51, ending at 53. The city entries
    ''' follow at 54 to 60.
    ''' </summary>
    Public Enum ALC404_Config_Scheduled
        短信模块使能
        调度运行选择
        调度运行日
        按月调度运行日
        调度运行开始时间
        调度运行时间
        自定义开机日1
        自定义开机时间1
        自定义运行时间1
        自定义开机日2
        自定义开机时间2
        自定义运行时间2
        自定义开机日3
        自定义开机时间3
        自定义运行时间3
        自定义开机日4
        自定义开机时间4
        自定义运行时间4
        自定义开机日5
        自定义开机时间5
        自定义运行时间5
        自定义开机日6
        自定义开机时间6
        自定义运行时间6
        自定义开机日7
        自定义开机时间7
        自定义运行时间7
        自定义开机日8
        自定义开机时间8
        自定义运行时间8
        自定义开机日9
        自定义开机时间9
        自定义运行时间9
        自定义开机日10
        自定义开机时间10
        自定义运行时间10
        自定义开机日11
        自定义开机时间11
        自定义运行时间11
        自定义开机日12
        自定义开机时间12
        自定义运行时间12
        自定义开机日13
        自定义开机时间13
        自定义运行时间13
        自定义开机日14
        自定义开机时间14
        自定义运行时间14
        自定义开机日15
        自定义开机时间15
        自定义运行时间15
        自定义开机日16
        自定义开机时间16
        自定义运行时间16
        城市信息设置使能
        城市选择
        城市经度
        城市经度分
        城市纬度
        城市纬度分
        城市时区
        ''' <summary>
        ''' The two delay entries take 61 and 62, so 总数 is 63.
        ''' </summary>
        sunRise_Delay
        sunSet_Delay

        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Five inputs of six entries each. Input k's field is 6·(k−1) plus the matching Input_Config
    ''' value, so input 3 有效动作 is 12 + 3 = 15. 总数 is 30, which is 5 × Input_Config.总数.
    ''' </summary>
    Public Enum ALC404_Config_Input
        开关量输入口1设置
        开关量输入口1有效类型
        开关量输入口1有效范围
        开关量输入口1有效动作
        开关量输入口1输入延时
        开关量输入口1断线检测
        开关量输入口2设置
        开关量输入口2有效类型
        开关量输入口2有效范围
        开关量输入口2有效动作
        开关量输入口2输入延时
        开关量输入口2断线检测
        开关量输入口3设置
        开关量输入口3有效类型
        开关量输入口3有效范围
        开关量输入口3有效动作
        开关量输入口3输入延时
        开关量输入口3断线检测
        开关量输入口4设置
        开关量输入口4有效类型
        开关量输入口4有效范围
        开关量输入口4有效动作
        开关量输入口4输入延时
        开关量输入口4断线检测
        开关量输入口5设置
        开关量输入口5有效类型
        开关量输入口5有效范围
        开关量输入口5有效动作
        开关量输入口5输入延时
        开关量输入口5断线检测
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Seven outputs of seven entries each, matching Output_Config. Output 4 延时输出时间 is 21 + 4 = 25,
    ''' and 总数 is 49.
    ''' </summary>
    Public Enum ALC404_Config_Output
        开关量输出口1设置
        开关量输出口1有效类型
        开关量输出口1输出按键
        开关量输出口1有效时间段
        开关量输出口1延时输出时间
        开关量输出口1持续输出时间
        开关量输出口1断线检测

        开关量输出口2设置
        开关量输出口2有效类型
        开关量输出口2输出按键
        开关量输出口2有效时间段
        开关量输出口2延时输出时间
        开关量输出口2持续输出时间
        开关量输出口2断线检测

        开关量输出口3设置
        开关量输出口3有效类型
        开关量输出口3输出按键
        开关量输出口3有效时间段
        开关量输出口3延时输出时间
        开关量输出口3持续输出时间
        开关量输出口3断线检测

        开关量输出口4设置
        开关量输出口4有效类型
        开关量输出口4输出按键
        开关量输出口4有效时间段
        开关量输出口4延时输出时间
        开关量输出口4持续输出时间
        开关量输出口4断线检测

        开关量输出口5设置
        开关量输出口5有效类型
        开关量输出口5输出按键
        开关量输出口5有效时间段
        开关量输出口5延时输出时间
        开关量输出口5持续输出时间
        开关量输出口5断线检测

        开关量输出口6设置
        开关量输出口6有效类型
        开关量输出口6输出按键
        开关量输出口6有效时间段
        开关量输出口6延时输出时间
        开关量输出口6持续输出时间
        开关量输出口6断线检测

        开关量输出口7设置
        开关量输出口7有效类型
        开关量输出口7输出按键
        开关量输出口7有效时间段
        开关量输出口7延时输出时间
        开关量输出口7持续输出时间
        开关量输出口7断线检测
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Three sensors of 36 entries each, matching Sensor_Config, so sensor 2 上限停机值阈值 is 36 + 7 =
    ''' 43. Each block holds eight X resistance points and then eight Y points, so a point's Y sits
    ''' eight entries after its X. 总数 is 108.
    ''' </summary>
    Public Enum ALC404_Config_Sensor
        传感器1类型
        传感器1曲线类型
        传感器1开路动作
        传感器1报警转速
        传感器1量程
        传感器1单位
        传感器1上限停机值使能
        传感器1上限停机值阈值
        传感器1上限停机值延时值
        传感器1下限停机值使能
        传感器1下限停机值阈值
        传感器1下限停机值延时值
        传感器1上限警告值使能
        传感器1上限警告值阈值
        传感器1上限警告值返回值
        传感器1上限警告值延时值
        传感器1下限警告值使能
        传感器1下限警告值阈值
        传感器1下限警告值返回值
        传感器1下限警告值延时值
        传感器1第1个点X电阻
        传感器1第2个点X电阻
        传感器1第3个点X电阻
        传感器1第4个点X电阻
        传感器1第5个点X电阻
        传感器1第6个点X电阻
        传感器1第7个点X电阻
        传感器1第8个点X电阻
        传感器1第1个点Y值
        传感器1第2个点Y值
        传感器1第3个点Y值
        传感器1第4个点Y值
        传感器1第5个点Y值
        传感器1第6个点Y值
        传感器1第7个点Y值
        传感器1第8个点Y值
        传感器2类型
        传感器2曲线类型
        传感器2开路动作
        传感器2报警转速
        传感器2量程
        传感器2单位
        传感器2上限停机值使能
        传感器2上限停机值阈值
        传感器2上限停机值延时值
        传感器2下限停机值使能
        传感器2下限停机值阈值
        传感器2下限停机值延时值
        传感器2上限警告值使能
        传感器2上限警告值阈值
        传感器2上限警告值返回值
        传感器2上限警告值延时值
        传感器2下限警告值使能
        传感器2下限警告值阈值
        传感器2下限警告值返回值
        传感器2下限警告值延时值
        传感器2第1个点X电阻
        传感器2第2个点X电阻
        传感器2第3个点X电阻
        传感器2第4个点X电阻
        传感器2第5个点X电阻
        传感器2第6个点X电阻
        传感器2第7个点X电阻
        传感器2第8个点X电阻
        传感器2第1个点Y值
        传感器2第2个点Y值
        传感器2第3个点Y值
        传感器2第4个点Y值
        传感器2第5个点Y值
        传感器2第6个点Y值
        传感器2第7个点Y值
        传感器2第8个点Y值
        传感器3类型
        传感器3曲线类型
        传感器3开路动作
        传感器3报警转速
        传感器3量程
        传感器3单位
        传感器3上限停机值使能
        传感器3上限停机值阈值
        传感器3上限停机值延时值
        传感器3下限停机值使能
        传感器3下限停机值阈值
        传感器3下限停机值延时值
        传感器3上限警告值使能
        传感器3上限警告值阈值
        传感器3上限警告值返回值
        传感器3上限警告值延时值
        传感器3下限警告值使能
        传感器3下限警告值阈值
        传感器3下限警告值返回值
        传感器3下限警告值延时值
        传感器3第1个点X电阻
        传感器3第2个点X电阻
        传感器3第3个点X电阻
        传感器3第4个点X电阻
        传感器3第5个点X电阻
        传感器3第6个点X电阻
        传感器3第7个点X电阻
        传感器3第8个点X电阻
        传感器3第1个点Y值
        传感器3第2个点Y值
        传感器3第3个点Y值
        传感器3第4个点Y值
        传感器3第5个点Y值
        传感器3第6个点Y值
        传感器3第7个点Y值
        传感器3第8个点Y值
        总数  'ucNum
    End Enum


    ''' <summary>
    ''' Key entries take 0 to 15 and output entries 16 to 22. The reserved names 保留23 through 保留33
    ''' equal their own numeric values, and 总数 is 34.
    ''' </summary>
    Public Enum ALC404_Fun05
        遥控开机按键
        遥控停机按键
        遥控远程开机按键
        遥控自动按键
        遥控手动按键
        遥控急停按键
        遥控维护按键
        遥控复位按键
        遥控消音按键
        遥控向上按键
        遥控向下按键
        遥控确定按键翻页按键
        遥控开灯按键
        遥控关灯按键
        遥控定时开机按键
        遥控日出日落开机按键
        遥控输出口1输出
        遥控输出口2输出
        遥控输出口3输出
        遥控输出口4输出
        遥控输出口5输出
        遥控输出口6输出
        遥控输出口7输出
        保留23
        保留24
        保留25
        保留26
        保留27
        保留28
        保留29
        保留30
        保留31
        保留32
        保留33
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Values run consecutively from 0 regardless of blank lines: genUaPhase is 0, mtuSSD 80,
    ''' Sensor1ResResult 81 and 总数 144.
    ''' </summary>
    Public Enum ALC404_Monitor
        genUaPhase
        genUbPhase
        genUcPhase
        genUabVolt
        genUbcVolt
        genUcaVolt
        genUaVolt
        genUbVolt
        genUcVolt
        genFreqResult
        mainsUaPhase
        mainsUbPhase
        mainsUcPhase
        mainsUabVolt
        mainsUbcVolt
        mainsUcaVolt
        mainsUaVolt
        mainsUbVolt
        mainsUcVolt
        mainsFreqResult
        iaResult
        ibResult
        icResult
        displayVolt
        ''' <summary>
        ''' The P, Q and S results come in pairs with the _L half first. For example, p1Result_pc_L
        ''' is 24 and p1Result_pc_H is 25.
        ''' </summary>
        p1Result_pc_L
        p1Result_pc_H
        p2Result_pc_L
        p2Result_pc_H
        p3Result_pc_L
        p3Result_pc_H
        pSumResult_pc_L
        pSumResult_pc_H
        q1Result_pc_L
        q1Result_pc_H
        q2Result_pc_L
        q2Result_pc_H
        q3Result_pc_L
        q3Result_pc_H
        qSumResult_pc_L
        qSumResult_pc_H
        s1Result_pc_L
        s1Result_pc_H
        s2Result_pc_L
        s2Result_pc_H
        s3Result_pc_L
        s3Result_pc_H
        sSumResult_pc_L
        sSumResult_pc_H
        pf1Result
        pf2Result
        pf3Result
        pfResult
        DC_Voltage
        mainsDC_Voltage
        DC_Hall_iResult '直流霍尔电流 N个数,不计正负号
        DC_Current
        ''' <summary>
        ''' DC_Power also puts _L first, at 56, with _H at 57.
        ''' </summary>
        DC_Power_L
        DC_Power_H
        reserved1
        reserved2
        coolantLevel
        oilTemperature
        coolantPress
        fuelPress
        fuelTemperature
        intelTemperature '进气温度
        exhaustTemperature
        turboPress
        fuelExpend
        ''' <summary>
        ''' fuelExpendTotal_L is 69 and fuelExpendTotal_H is 70.
        ''' </summary>
        fuelExpendTotal_L
        fuelExpendTotal_H
        reserved4
        reserved5
        reserved6
        reserved7
        ''' <summary>
        ''' mtuHours_L is 75 and mtuHours_H is 76.
        ''' </summary>
        mtuHours_L
        mtuHours_H
        mtuFc
        mtuDroop
        mtuSpeedDemand
        mtuSSD

        ''' <summary>
        ''' Each sensor has a resistance entry followed by a value entry, at 81/82, 83/84 and 85/86.
        ''' </summary>
        Sensor1ResResult
        sensor1_value
        Sensor2ResResult
        sensor2_value
        Sensor3ResResult
        sensor3_value
        reserved8
        reserved9

        上位机版本号高位
        上位机版本号低位

        ''' <summary>
        ''' The two Chinese-named entries before this take 89 and 90, so oilPressureResult is 91.
        ''' </summary>
        oilPressureResult
        levelResult
        waterTempResult
        eSpeedResult
        vBatteryResult
        vChargeResult
        genStatus
        genTiming
        remoteStatus
        remoteTime
        atsStatus
        atsTime
        mainsStatus
        mainsTime
        mntnnc_next_hour
        mntnnc_next_minute
        ''' <summary>
        ''' Unlike the pairs above, these split values put the H half first: runHourResultH is 107
        ''' and runHourResultL 108. kwh_ResultH and kwh_ResultL are 111 and 112. Code that joins
        ''' halves must follow each pair's own order.
        ''' </summary>
        runHourResultH
        runHourResultL
        runMinuteResult
        runSecondResult
        kwh_ResultH
        kwh_ResultL

        ''' <summary>
        ''' crank_numH is 113 and crank_numL is 114, also with H first.
        ''' </summary>
        crank_numH
        crank_numL
        recordNum
        recordPoint
        reserved12
        ''' <summary>
        ''' moduleType is 118, and the date fields follow from year at 119 to second at 125.
        ''' </summary>
        moduleType '控制器类型
        year
        month
        day
        week
        hour
        minute
        second

        ''' <summary>
        ''' releaseYear is 126, software_version 129 and hardware_version 130.
        ''' </summary>
        releaseYear
        releaseMonth
        releaseDay
        software_version '软件版本
        hardware_version '硬件版本

        ''' <summary>
        ''' lightsStatus through realLightOn_Num take 131 to 134.
        ''' </summary>
        lightsStatus
        lightsTime
        lightsIndex
        realLightOn_Num

        LowBatStartStatus '电池欠压开机状态
        LowBatStartTime '电池欠压开机时间
        totalChargeTime_LowBatStart '电池欠压开机累计充电时间
        ''' <summary>
        ''' The temp_ entries copy the H-first order of the run-time and energy entries, running
        ''' from 138 to temp_kwh_ResultL at 143.
        ''' </summary>
        temp_runHourResultH
        temp_runHourResultL
        temp_runMinuteResult
        temp_runSecondResult
        temp_kwh_ResultH
        temp_kwh_ResultL

        总数  'ucNum
    End Enum


    ''' <summary>
    ''' Thirty-four slots, so 总数 is 34. The slot names repeat the enumerations below: ShutdownAlarm0
    ''' is at 4, TripStopAlarm0 at 12, WarnAlarm0 at 14 and JianKong16 at 24. A name's digits
    ''' therefore are not its position; JianKong25, for example, is 33.
    ''' </summary>
    Public Enum JianKong
        JianKong0
        JianKong0_1
        JianKong1
        JianKong1_1
        ShutdownAlarm0
        ShutdownAlarm1
        ShutdownAlarm2
        ShutdownAlarm3
        ShutdownAlarm4
        ShutdownAlarm5
        ShutdownAlarm6
        ShutdownAlarm7
        TripStopAlarm0
        TripStopAlarm1
        WarnAlarm0
        WarnAlarm1
        WarnAlarm2
        WarnAlarm3
        WarnAlarm4
        WarnAlarm5
        WarnAlarm6
        WarnAlarm7
        WarnAlarm8
        WarnAlarm9
        JianKong16
        JianKong17
        JianKong18
        JianKong19
        JianKong20
        JianKong21
        JianKong22
        JianKong23
        JianKong24
        JianKong25
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Each slot enumeration from here down has exactly eight members numbered 0 to 7, so its 总数 is
    ''' 8. Used as a bit position, 公共停机报警 (2) gives the mask 1 &lt;&lt; 2 = 4.
    ''' </summary>
    Public Enum JianKong0
        公共报警
        公共警告报警
        公共停机报警
        公共跳闸停机报警
        公共停机报警跳闸停机报警
        保留1
        保留2
        保留3
        总数  'ucNum
    End Enum
    Public Enum JianKong0_1
        保留0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        总数  'ucNum
    End Enum
    ''' <summary>
    ''' Eight mode entries numbered 0 to 7; 深度睡眠模式 is 7.
    ''' </summary>
    Public Enum JianKong1
        系统在测试模式
        系统在自动模式
        系统在手动模式
        系统在停机模式
        远程开机模式
        定时开机模式
        日落开机模式
        深度睡眠模式
        总数  'ucNum
    End Enum
    Public Enum JianKong1_1
        保留0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        总数  'ucNum
    End Enum


    ''' <summary>
    ''' The leading blank line does not shift numbering, so 输入口1有效 is 0 and input 5 is 4.
    ''' </summary>
    Public Enum JianKong16

        输入口1有效
        输入口2有效
        输入口3有效
        输入口4有效
        输入口5有效
        保留
        保留3
        保留4
        总数  'ucNum
    End Enum


    Public Enum JianKong17

        输入口1指示
        输入口2指示
        输入口3指示
        输入口4指示
        输入口5指示
        保留
        保留1
        保留2
        总数  'ucNum
    End Enum

    Public Enum JianKong18

        输入口1状态
        输入口2状态
        输入口3状态
        输入口4状态
        输入口5状态
        保留
        保留1
        保留2
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' 起动继电器输出状态 takes 0, so programmable output k sits at value k.
    ''' </summary>
    Public Enum JianKong19
        起动继电器输出状态
        可编程输出口1状态
        可编程输出口2状态
        可编程输出口3状态
        可编程输出口4状态
        可编程输出口5状态
        可编程输出口6状态
        可编程输出口7状态
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' 机组正常运行 is 0 and GEN_AVAILABLE is 1. The RESERVED suffixes are not the values themselves;
    ''' RESERVED5e is 3.
    ''' </summary>
    Public Enum JianKong20
        机组正常运行
        GEN_AVAILABLE
        MAINS_SUPPLY_ACTIVE
        RESERVED5e
        RESERVED5f
        RESERVED60
        RESERVED61
        RESERVED62
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' The three MAINS_ entries take 0 to 2, RESERVED66 takes 3 and the four COM_ entries take 4 to
    ''' 7.
    ''' </summary>
    Public Enum JianKong21
        MAINS_NONE
        MAINS_ABNORMAL
        MAINS_NORMAL
        RESERVED66
        COM_UHF_SHUTDOWN
        COM_UHF_WARN
        COM_UHV_SHUTDOWN
        COM_UHV_WARN
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Four input entries take 0 to 3, and the reserved ones take 4 to 7.
    ''' </summary>
    Public Enum JianKong22
        LSINPUT1_REG
        LSINPUT2_REG
        LSINPUT3_REG
        LSINPUT4_REG
        RESERVED84
        RESERVED85
        RESERVED86
        RESERVED87
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' LIGHT_OUT1 through LIGHT_OUT4 take 0 to 3.
    ''' </summary>
    Public Enum JianKong23
        LIGHT_OUT1
        LIGHT_OUT2
        LIGHT_OUT3
        LIGHT_OUT4
        RESERVED88
        RESERVED89
        RESERVED8A
        RESERVED8B
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Every entry is reserved, yet they are still numbered 0 to 7, with 总数 8.
    ''' </summary>
    Public Enum JianKong24
        RESERVED8C
        RESERVED8D
        RESERVED8E
        RESERVED8F
        RESERVED81F
        RESERVED82F
        RESERVED83F
        RESERVED84F
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' AIR_FLAP_OUT is 0 and AUDIBLE_ALARM is 7.
    ''' </summary>
    Public Enum JianKong25
        AIR_FLAP_OUT
        PREHEAT_CRANK
        PREHEAT_CRANK_END
        PREHEAT_WARM
        PREHEAT_SAFETYON
        TIMER_COOLING
        DELAY_ALARM_ACTIVE
        AUDIBLE_ALARM
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' ShutdownAlarm0 through ShutdownAlarm4 line up with Log, where the Log value is 8 × slot
    ''' number + member value. For example, 发电超速停机 (slot 0, value 7) maps to Log 7, 超速报警停机.
    ''' </summary>
    Public Enum ShutdownAlarm0
        紧急停机报警
        水温高停机
        油压低停机
        灯故障停机
        保留
        保留1
        保留2
        发电超速停机
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' This enumeration covers Log 8 to 15; 起动失败报警停机 is 7 here and 15 in Log.
    ''' </summary>
    Public Enum ShutdownAlarm1
        发电欠速停机
        速度信号丢失报警
        发电过频报警停机
        发电欠频停机
        发电过压停机
        发电欠压停机
        发电过流停机
        起动失败报警停机
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' This enumeration covers Log 16 to 23. 低燃油位报警停机 at 7 matches Log 燃油位低报警停机 at 23.
    ''' </summary>
    Public Enum ShutdownAlarm2
        油压传感器开路报警
        输入口1停机
        输入口2停机
        输入口3停机
        输入口4停机
        输入口5停机
        保留
        低燃油位报警停机
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' This enumeration covers Log 24 to 31. 传感器2上限停机 is 5, so 3·8 + 5 = 29, which is Log
    ''' 传感器2过高报警停机.
    ''' </summary>
    Public Enum ShutdownAlarm3
        传感器1下限停机
        传感器2下限停机
        传感器3下限停机
        保留
        传感器1上限停机
        传感器2上限停机
        传感器3上限停机
        温度开路报警停机
        总数  'ucNum
    End Enum
    ''' <summary>
    ''' This enumeration covers Log 32 to 39. ECU通信失败停机 at 5 matches Log 37.
    ''' </summary>
    Public Enum ShutdownAlarm4
        传感器1开路停机
        传感器2开路停机
        传感器3开路停机
        冷却液液位低停机
        ECU报警停机
        ECU通信失败停机
        保留
        保留1
        总数  'ucNum
    End Enum
    ''' <summary>
    ''' ShutdownAlarm5 through ShutdownAlarm7 have no Log counterpart, since Log's 总数 is 40, which
    ''' is 5 × 8.
    ''' </summary>
    Public Enum ShutdownAlarm5
        ECU冷却液温度高停机
        ECU冷却液温度低停机
        ECU机油压力高停机
        ECU机油压力低停机
        保留4
        保留5
        保留6
        保留7
        总数  'ucNum
    End Enum
    ''' <summary>
    ''' All eight entries are reserved, but 总数 is still 8, like the used slots.
    ''' </summary>
    Public Enum ShutdownAlarm6
        保留0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        总数  'ucNum
    End Enum
    Public Enum ShutdownAlarm7
        保留0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' 过流跳闸 takes 0, and inputs 1 to 5 take values 1 to 5.
    ''' </summary>
    Public Enum TripStopAlarm0
        过流跳闸
        输入口1电气跳闸
        输入口2电气跳闸
        输入口3电气跳闸
        输入口4电气跳闸
        输入口5电气跳闸
        保留
        保留1
        总数  'ucNum
    End Enum
    Public Enum TripStopAlarm1
        保留0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        总数  'ucNum
    End Enum
    ''' <summary>
    ''' WarnAlarm0 through WarnAlarm9 occupy JianKong positions 14 to 23.
    ''' </summary>
    Public Enum WarnAlarm0
        水温高警告
        低油压警告
        发电超速警告
        发电欠速警告
        速度信号丢失警告
        发电过频警告
        发电欠频警告
        发电过压警告
        总数  'ucNum
    End Enum
    ''' <summary>
    ''' 发电欠压警告 carries on from WarnAlarm0's last entry but restarts at 0 in its own slot.
    ''' </summary>
    Public Enum WarnAlarm1
        发电欠压警告
        发电过流警告
        停机失败警告
        燃油液位低警告
        充电失败警告
        电池欠压警告
        电池过压警告
        冷却液液位低警告
        总数  'ucNum
    End Enum
    Public Enum WarnAlarm2
        输入口1警告
        输入口2警告
        输入口3警告
        输入口4警告
        输入口5警告
        保留
        保留1
        保留2
        总数  'ucNum
    End Enum
    ''' <summary>
    ''' 保留0 at 1 sits between used entries, so 外部充电器充电失败 is 2 and 燃油位下降减灯警告 is 4.
    ''' </summary>
    Public Enum WarnAlarm3
        箱温高警告
        保留0
        外部充电器充电失败
        灯故障警告
        燃油位下降减灯警告
        保留1
        保留2
        保留3
        总数  'ucNum
    End Enum
    ''' <summary>
    ''' This follows the same gap pattern as ShutdownAlarm3: a reserved entry at 3, with the
    ''' upper-limit entries at 4 to 6.
    ''' </summary>
    Public Enum WarnAlarm4
        传感器1下限警告
        传感器2下限警告
        传感器3下限警告
        保留
        传感器1上限警告
        传感器2上限警告
        传感器3上限警告
        保留1
        总数  'ucNum
    End Enum
    Public Enum WarnAlarm5
        传感器1开路警告
        传感器2开路警告
        传感器3开路警告
        保留
        保留1
        保留2
        保留3
        保留4
        总数  'ucNum
    End Enum
    ''' <summary>
    ''' ECU警告 is 0, and the four specific ECU entries take 1 to 4.
    ''' </summary>
    Public Enum WarnAlarm6
        ECU警告
        ECU冷却液温度高警告
        ECU冷却液温度低警告
        ECU机油压力高警告
        ECU机油压力低警告
        保留4
        保留5
        保留6
        总数  'ucNum
    End Enum
    ''' <summary>
    ''' The four mains entries take 0 to 3.
    ''' </summary>
    Public Enum WarnAlarm7
        市电过频
        市电欠频
        市电过压
        市电欠压
        保留0
        保留1
        保留2
        保留3
        总数  'ucNum
    End Enum
    ''' <summary>
    ''' WarnAlarm8 and WarnAlarm9 hold only reserved entries.
    ''' </summary>
    Public Enum WarnAlarm8
        保留0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        总数  'ucNum
    End Enum
    Public Enum WarnAlarm9
        保留0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Sixteen states numbered 0 to 15, with 不使用 at 0. There is no 总数 member, so a count must come
    ''' from elsewhere, such as 停机失败 (15) + 1 = 16.
    ''' </summary>
    Public Enum AvTime
        不使用

        待机
        预热
        燃油输出
        起动
        起动间隔
        安全延时
        开机怠速
        高速暖机
        等待带载
        正常运行
        高速散热
        停机怠速
        得电停机
        等待停稳
        停机失败
    End Enum

    ''' <summary>
    ''' Forty entries numbered 0 to 39, in the concatenated order of ShutdownAlarm0 through
    ''' ShutdownAlarm4 including their reserved places: 保留0 to 保留2 at 4 to 6, 保留3 at 22, 保留4 at 27,
    ''' and 保留5 and 保留6 at 38 and 39. Inserting an entry anywhere breaks the 8 × slot + value
    ''' alignment.
    ''' </summary>
    Public Enum Log
        紧急停机报警
        温度高报警停机
        油压低报警停机
        灯故障报警停机
        保留0
        保留1
        保留2
        超速报警停机
        欠速报警停机
        速度信号丢失报警停机
        发电过频报警停机
        发电欠频报警停机
        发电过压报警停机
        发电欠压报警停机
        发电过流报警停机
        起动失败报警停机
        油压传感器开路报警
        输入口1报警停机
        输入口2报警停机
        输入口3报警停机
        输入口4报警停机
        输入口5报警停机
        保留3
        燃油位低报警停机
        传感器1过低报警停机
        传感器2过低报警停机
        传感器3过低报警停机
        保留4
        传感器1过高报警停机
        传感器2过高报警停机
        传感器3过高报警停机
        温度开路报警停机
        传感器1开路报警停机
        传感器2开路报警停机
        传感器3开路报警停机
        冷却液液位低报警停机
        ''' <summary>
        ''' ECU报警停机 is 36 and ECU通信失败停机 is 37.
        ''' </summary>
        ECU报警停机
        ECU通信失败停机
        保留5
        保留6
        总数
    End Enum
    ''' <summary>
    ''' This is one input's six-entry layout. Adding a field here without the same change to each
    ''' group in ALC404_Config_Input breaks the 6·(k−1) + field arithmetic.
    ''' </summary>
    Public Enum Input_Config
        开关量输入口设置
        开关量输入口有效类型
        开关量输入口有效范围
        开关量输入口有效动作
        开关量输入口输入延时
        开关量输入口断线检测
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' This seven-entry layout mirrors each group in ALC404_Config_Output, which gives 7 × 7 = 49
    ''' there.
    ''' </summary>
    Public Enum Output_Config
        开关量输出口设置
        开关量输出口有效类型
        开关量输出口输出按键
        开关量输出口有效时间段
        开关量输出口延时输出时间
        开关量输出口持续输出时间
        开关量输出口断线检测
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' This 36-entry layout puts the X resistance points at 20 to 27 and the Y points at 28 to 35.
    ''' </summary>
    Public Enum Sensor_Config
        传感器类型
        传感器曲线类型
        传感器开路动作
        传感器报警转速
        传感器量程
        传感器单位
        传感器上限停机值使能
        传感器上限停机值阈值
        传感器上限停机值延时值
        传感器下限停机值使能
        传感器下限停机值阈值
        传感器下限停机值延时值
        传感器上限警告值使能
        传感器上限警告值阈值
        传感器上限警告值返回值
        传感器上限警告值延时值
        传感器下限警告值使能
        传感器下限警告值阈值
        传感器下限警告值返回值
        传感器下限警告值延时值
        传感器第1个点X电阻
        传感器第2个点X电阻
        传感器第3个点X电阻
        传感器第4个点X电阻
        传感器第5个点X电阻
        传感器第6个点X电阻
        传感器第7个点X电阻
        传感器第8个点X电阻
        传感器第1个点Y值
        传感器第2个点Y值
        传感器第3个点Y值
        传感器第4个点Y值
        传感器第5个点Y值
        传感器第6个点Y值
        传感器第7个点Y值
        传感器第8个点Y值
        总数  'ucNum
    End Enum

    ''' <summary>
    ''' Twenty-three entries, so 总数 is 23. Sensors take 0 to 2, the two voltage corrections 3 and 4,
    ''' the current corrections 11 to 13, the DC entries 20 and 21, and 控制器型号 22.
    ''' </summary>
    Public Enum CompanyJZ
        sensor1欧姆修正值
        sensor2欧姆修正值
        sensor3欧姆修正值
        电池电压修正值
        充电机电压修正值
        ''' <summary>
        ''' genUaCali through mainsUcCali take 5 to 10.
        ''' </summary>
        genUaCali
        genUbCali
        genUcCali
        mainsUaCali
        mainsUbCali
        mainsUcCali
        ia修正值
        ib修正值
        ic修正值
        ''' <summary>
        ''' pfGaCali through pfMcCali take 14 to 19.
        ''' </summary>
        pfGaCali
        pfGbCali
        pfGcCali
        pfMaCali
        pfMbCali
        pfMcCali
        DC电压修正值
        DC电流修正值
        控制器型号
        总数  'ucNum
    End Enum


End Module
