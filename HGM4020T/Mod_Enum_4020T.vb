''' <summary>
''' Names the positions of a controller's data as enumerations whose members act as zero-based
''' offsets or indexes, alongside public base-address fields. JianKong lists sixteen groups, and
''' each group has its own eight-member enumeration, so a status item is found by picking the group
''' and then the member within it. Each configuration enumeration shares its name with an
''' Addr_Config field holding that block's starting number, and BigConfig_Index lists the same
''' blocks in ascending address order. Most enumerations end with 总数, whose value equals the number
''' of members before it; Fun_05 has no such member.
''' </summary>
Module Mod_Enum_4020T

    ''' <summary>
    ''' Base number for the JianKong groups, zero at start; it is a mutable Public field rather than
    ''' a constant, so any code can reassign it.
    ''' </summary>
    Public Addr_JianKong As UShort = 0
    ''' <summary>
    ''' Base number for the Monitor items; like Addr_JianKong it starts at zero and is not constant.
    ''' </summary>
    Public Addr_Monitor As UShort = 0

    ''' <summary>
    ''' JianKong1 is 0 and JianKong16 is 15, so 总数 is 16, one for each group enumeration below;
    ''' every group enumeration has exactly eight members before its own 总数.
    ''' </summary>
    Public Enum JianKong
        ''' <summary>
        ''' Members are numbered implicitly, so inserting or reordering one shifts every later value
        ''' and anything indexed by it.
        ''' </summary>
        JianKong1
        JianKong2
        JianKong3
        JianKong4
        JianKong5
        JianKong6
        JianKong7
        JianKong8
        JianKong9
        JianKong10
        JianKong11
        JianKong12
        JianKong13
        JianKong14
        JianKong15
        ''' <summary>
        ''' The JianKong16 enumeration holds only 保留 placeholders, yet this entry still counts
        ''' toward 总数 = 16.
        ''' </summary>
        JianKong16
        总数
    End Enum
    'JianKong1
    Public Enum JianKong1
        公共报警
        公共警告报警
        公共停机报警
        保留1
        公共跳闸停机报警
        保留2
        保留3
        保留4
        总数
    End Enum
    'JianKong2
    Public Enum JianKong2
        紧急停机
        超速报警停机
        欠速报警停机
        速度信号丢失停机
        过频报警停机
        欠频报警停机
        过压报警停机
        欠压报警停机
        总数
    End Enum
    'JianKong3
    Public Enum JianKong3
        发电过流停机
        起动失败
        水温高停机输入报警
        油压低报警停机
        频率丢失报警
        输入口停机报警
        燃油位低停机报警
        保留1
        总数
    End Enum
    'JianKong4
    Public Enum JianKong4
        保留1
        油压低警告报警
        发电过流保留
        停机失败警告报警
        油位低警告
        充电失败警告
        电池电压过低警告报警
        电池电压过高警告报警
        总数
    End Enum
    'JianKong5
    Public Enum JianKong5
        输入口警告报警
        速度信号丢失警告
        机房温度高警告报警
        保留1
        油压传感器开路警告
        燃油位传感器开路警告
        可编程传感器1开路警告
        可编程传感器2开路警告
        总数

    End Enum
    'JianKong6
    Public Enum JianKong6
        系统在测试模式
        系统在自动模式
        系统在手动模式
        系统在停机模式
        保留1
        保留2
        保留3
        保留4
        总数

    End Enum
    'JianKong7
    Public Enum JianKong7
        紧急停机输入
        可编程输入口1
        可编程输入口2
        可编程输入口3
        可编程输入口4
        可编程输入口5
        可编程输入口6
        可编程输入口7
        总数
    End Enum
    'JianKong8
    Public Enum JianKong8
        起动继电器输出
        燃油继电器输出
        可编程输出口1
        可编程输出口2
        可编程输出口3
        可编程输出口4
        可编程输出口5
        保留1
        总数
    End Enum
    'JianKong9
    Public Enum JianKong9
        市电故障
        市电正常
        市电过压
        市电欠压
        市电缺相
        市电丢失
        保留1
        保留2
        总数
    End Enum
    'JianKong10
    Public Enum JianKong10
        保留1
        发电过压警告
        发电欠压警告
        发电过频警告
        发电欠频警告
        发电过流警告
        保留2
        保留3
        总数

    End Enum
    'JianKong11
    Public Enum JianKong11
        可编程传感器1警告
        可编程传感器2警告
        过功率警告报警
        维护时间到警告
        充电器充电失败警告
        燃油位低输入警告
        电池组电压低警告
        门禁输入警告
        总数
    End Enum
    'JianKong12
    Public Enum JianKong12
        ''' <summary>
        ''' The ATS entries take values 0 and 1; six 保留 entries keep this group at eight positions,
        ''' so its 总数 is 8 like the others.
        ''' </summary>
        ATS1转换失败警告
        ATS2转换失败警告
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        总数
    End Enum
    'JianKong13
    Public Enum JianKong13
        油压传感器开路停机
        液位传感器开路停机
        可编程传感器1开路停机
        可编程传感器2开路停机
        可编程传感器1停机
        可编程传感器2停机
        过功率停机报警
        维护时间到停机
        总数
    End Enum
    'JianKong14
    Public Enum JianKong14
        保留1
        保留2
        保留3
        保留4
        过功率跳闸停机
        过流跳闸停机
        保留5
        保留6
        总数
    End Enum
    'JianKong15
    Public Enum JianKong15
        发电正常
        保留1
        ''' <summary>
        ''' Because 发电正常 and 保留1 take 0 and 1, the four ATS entries run from 2 to 5.
        ''' </summary>
        ATS1市电带载
        ATS1发电带载
        ATS2市电带载
        ATS2发电带载
        远程控制模式
        定时不开机时间内
        总数
    End Enum
    'JianKong16
    Public Enum JianKong16
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        总数
    End Enum


    ''' <summary>
    ''' Values run from 0 to 5 and 总数 is 6; if the values are used as offsets from Addr_Config_1000,
    ''' then 市电欠压阈值 falls at 1000 + 3 = 1003.
    ''' </summary>
    Public Enum Config_1000
        市电供电系统
        市电正常延时
        市电异常延时
        市电欠压阈值
        市电过压阈值
        市电有电规则
        总数
    End Enum
    ''' <summary>
    ''' There are thirteen items valued 0 to 12, and the trailing 保留 counts among them, so 总数 is 13;
    ''' removing it would shrink 总数.
    ''' </summary>
    Public Enum Config_1100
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
        等待停稳时间
        保留
        总数
    End Enum
    ''' <summary>
    ''' 起动次数 is 7 and the start-success items run from 8 to 12, giving 总数 = 13.
    ''' </summary>
    Public Enum Config_1200
        发动机齿数
        欠速停机阈值
        超速停机阈值
        速度信号丢失延时
        电池电压过高阈值
        电池电压过低阈值
        充电失败电压差
        起动次数
        起动成功条件
        起动成功时发动机转速
        起动成功时发电频率
        起动成功时油压
        起动成功时油压延时
        总数
    End Enum
    ''' <summary>
    ''' Stop thresholds and their delays alternate from 2 to 9, each threshold at an even value with
    ''' its delay at the next odd one. The four warning thresholds follow at 10 to 13, so 总数 is 14.
    ''' </summary>
    Public Enum Config_1300
        交流供电模式
        发电机极数
        发电过压停机阈值
        发电过压停机延时
        发电欠压停机阈值
        发电欠压停机延时
        发电超频停机阈值
        发电超频停机延时
        发电欠频停机阈值
        发电欠频停机延时
        发电过压警告阈值
        发电欠压警告阈值
        发电过频警告阈值
        发电欠频警告阈值
        总数
    End Enum
    ''' <summary>
    ''' Over-current items span 2 to 6 and over-power items span 7 to 10, so 总数 is 11.
    ''' </summary>
    Public Enum Config_1400
        电流互感器变比
        满载电流
        过流百分比
        过流动作
        过流延时
        过流类型
        延时倍率
        过功率动作设置
        过功率阈值
        过功率返回值
        过功率延时值
        总数
    End Enum
    ''' <summary>
    ''' There are six items valued 0 to 5, so 总数 is 6.
    ''' </summary>
    Public Enum Config_1500
        开关转换间隔
        合闸时间
        分闸时间
        合闸检测时间
        转换失败警告使能
        分闸检测使能
        总数
    End Enum
    ''' <summary>
    ''' Oil pressure and level each use 23 items: 3 settings, 4 limits, 8 X points and 8 Y points.
    ''' Each programmable sensor uses 33 items, including its two 保留 entries, and the
    ''' room-temperature item is 116, so 总数 is 117.
    ''' </summary>
    Public Enum Config_1600
        油压传感器类型
        油压传感器曲线
        油压传感器开路动作
        油压过高停机值
        油压过低停机值
        油压过高警告值
        油压过低警告值
        油压第1个点X电阻
        油压第2个点X电阻
        油压第3个点X电阻
        油压第4个点X电阻
        油压第5个点X电阻
        油压第6个点X电阻
        油压第7个点X电阻
        油压第8个点X电阻
        油压第1个点Y值
        油压第2个点Y值
        油压第3个点Y值
        油压第4个点Y值
        油压第5个点Y值
        油压第6个点Y值
        油压第7个点Y值
        油压第8个点Y值
        液位传感器类型
        液位传感器曲线
        液位传感器开路动作
        液位过高停机值
        液位过低停机值
        液位过高警告值
        液位过低警告值
        液位第1个点X电阻
        液位第2个点X电阻
        液位第3个点X电阻
        液位第4个点X电阻
        液位第5个点X电阻
        液位第6个点X电阻
        液位第7个点X电阻
        液位第8个点X电阻
        液位第1个点Y值
        液位第2个点Y值
        液位第3个点Y值
        液位第4个点Y值
        液位第5个点Y值
        液位第6个点Y值
        液位第7个点Y值
        液位第8个点Y值
        燃油泵关阈值
        燃油泵开阈值
        油箱容积使能
        油箱容积
        可编程传感器1复用选择
        可编程传感器1曲线
        可编程传感器1开路动作
        可编程传感器1停机值
        保留1
        可编程传感器1警告值
        保留2
        可编程传感器1电阻X1
        可编程传感器1电阻X2
        可编程传感器1电阻X3
        可编程传感器1电阻X4
        可编程传感器1电阻X5
        可编程传感器1电阻X6
        可编程传感器1电阻X7
        可编程传感器1电阻X8
        可编程传感器1值Y1
        可编程传感器1值Y2
        可编程传感器1值Y3
        可编程传感器1值Y4
        可编程传感器1值Y5
        可编程传感器1值Y6
        可编程传感器1值Y7
        可编程传感器1值Y8
        编程传感器1字符串1
        编程传感器1字符串2
        编程传感器1字符串3
        编程传感器1字符串4
        编程传感器1字符串5
        编程传感器1字符串6
        编程传感器1字符串7
        编程传感器1字符串8
        编程传感器1字符串9
        编程传感器1字符串10
        可编程传感器2复用选择
        可编程传感器2曲线
        可编程传感器2开路动作
        可编程传感器2停机值
        保留3
        可编程传感器2警告值
        保留4
        可编程传感器2电阻X1
        可编程传感器2电阻X2
        可编程传感器2电阻X3
        可编程传感器2电阻X4
        可编程传感器2电阻X5
        可编程传感器2电阻X6
        可编程传感器2电阻X7
        可编程传感器2电阻X8
        可编程传感器2值Y1
        可编程传感器2值Y2
        可编程传感器2值Y3
        可编程传感器2值Y4
        可编程传感器2值Y5
        可编程传感器2值Y6
        可编程传感器2值Y7
        可编程传感器2值Y8
        编程传感器2字符串1
        编程传感器2字符串2
        编程传感器2字符串3
        编程传感器2字符串4
        编程传感器2字符串5
        编程传感器2字符串6
        编程传感器2字符串7
        编程传感器2字符串8
        编程传感器2字符串9
        编程传感器2字符串10
        机房温度高警告值
        总数
    End Enum
    ''' <summary>
    ''' Each input port has three members, so the items for input n start at 3 × (n − 1); for
    ''' example, 输入口3设置 is 6, 输入口7输入延时 is 20, and 总数 is 21.
    ''' </summary>
    Public Enum Config_1800
        输入口1设置
        输入口1有效类型
        输入口1输入延时
        输入口2设置
        输入口2有效类型
        输入口2输入延时
        输入口3设置
        输入口3有效类型
        输入口3输入延时
        输入口4设置
        输入口4有效类型
        输入口4输入延时
        输入口5设置
        输入口5有效类型
        输入口5输入延时
        输入口6设置
        输入口6有效类型
        输入口6输入延时
        输入口7设置
        输入口7有效类型
        输入口7输入延时
        总数
    End Enum
    ''' <summary>
    ''' 开关量输出口n设置 has the value n − 1, so 总数 is 5.
    ''' </summary>
    Public Enum Config_1900
        开关量输出口1设置
        开关量输出口2设置
        开关量输出口3设置
        开关量输出口4设置
        开关量输出口5设置
        总数
    End Enum
    ''' <summary>
    ''' 模块地址 is 1 and 口令 is 3 in this seven-item block.
    ''' </summary>
    Public Enum Config_2000
        上电模式选择
        模块地址
        语言选择
        口令
        开机界面使能
        开机界面延时
        ''' <summary>
        ''' This is the highest item at value 6, giving 总数 = 7.
        ''' </summary>
        T9输入输出选择
        总数
    End Enum
    ''' <summary>
    ''' There are fourteen items valued 0 to 13; the four 维护到期 date and password items occupy 10 to
    ''' 13.
    ''' </summary>
    Public Enum Config_2100
        不开机使能设置
        不开机循环选择
        不开机日
        不开机周
        不开机时
        不开机分
        不开机持续时间
        维护时间设置
        维护时间到动作
        维护类型
        维护到期年
        维护到期月
        维护到期日
        维护密码
        总数
    End Enum
    Public Enum Config_2200
        开机条件选择
        允许同时带载标志
        ''' <summary>
        ''' The two ATS selections are 2 and 3; the block ends with 机房温度下限 at 20, so 总数 is 21.
        ''' </summary>
        ATS1发电合闸选择
        ATS2发电合闸选择
        发电机循环运行时间
        发电机循环停机时间
        定时开机使能设置
        定时开机帯载设置
        定时开机循环选择
        定时开机日
        定时开机周
        定时开机时
        定时开机分
        定时开机运行时间
        电池组电压上限
        电池组电压下限
        电池组充电完成时间
        负载电流下限
        电池组最低充电时间
        机房温度上限
        机房温度下限
        总数
    End Enum
    ''' <summary>
    ''' There are six items valued 0 to 5, so 总数 is 6.
    ''' </summary>
    Public Enum Config_2300
        发电机额定频率
        市电异常跳闸使能
        遥控开门输出时间
        电池组电压低停机条件
        负载电流检测延时
        百叶窗打开保持时间
        总数
    End Enum
    ''' <summary>
    ''' The thirteen blocks run from Config_1000 = 0 to Config_2300 = 12, and 总数 is 13. The names
    ''' match the block enumerations and the Addr_Config fields, but no code here links them, so
    ''' adding a block means updating all three.
    ''' </summary>
    Public Enum BigConfig_Index
        Config_1000
        Config_1100
        Config_1200
        Config_1300
        Config_1400
        Config_1500
        ''' <summary>
        ''' Config_1600 is 6 and Config_1800 is 7, so the index leaves no gap even though the
        ''' addresses jump.
        ''' </summary>
        Config_1600
        Config_1800
        Config_1900
        Config_2000
        Config_2100
        Config_2200
        Config_2300
        总数
    End Enum

    ''' <summary>
    ''' These base numbers are spaced 100 apart, except for the step from 1600 to 1800.
    ''' </summary>
    Public Addr_Config_1000 As UShort = 1000
    Public Addr_Config_1100 As UShort = 1100
    Public Addr_Config_1200 As UShort = 1200
    Public Addr_Config_1300 As UShort = 1300
    Public Addr_Config_1400 As UShort = 1400
    Public Addr_Config_1500 As UShort = 1500
    ''' <summary>
    ''' As an offset base, Config_1600's 117 items would span 1600 through 1716, reaching into the
    ''' 1700s.
    ''' </summary>
    Public Addr_Config_1600 As UShort = 1600
    Public Addr_Config_1800 As UShort = 1800
    Public Addr_Config_1900 As UShort = 1900
    Public Addr_Config_2000 As UShort = 2000
    Public Addr_Config_2100 As UShort = 2100
    Public Addr_Config_2200 As UShort = 2200
    Public Addr_Config_2300 As UShort = 2300
    '校准
    Public Addr_Adjust_9000 As UShort = 9000
    ''' <summary>
    ''' The value 72 is an Integer rather than a UShort. It equals the zero-based value of
    ''' Monitor.控制器时间年, and AdjustDateTime's seven members follow Monitor's seven time members in
    ''' the same order.
    ''' </summary>
    Public AddrAdjustDateTime As Integer = 72
    ''' <summary>
    ''' Values run from UA1系数 = 0 to 控制器型号 = 35, so 总数 is 36; the three 保留 entries at 26 to 28 hold
    ''' their places so that 发电PF1 stays at 29.
    ''' </summary>
    Public Enum Adjust
        ''' <summary>
        ''' The first nine coefficients come in threes: 0 to 2 and 3 to 5 for the two voltage sets,
        ''' then 6 to 8 for the currents.
        ''' </summary>
        UA1系数
        UB1系数
        UC1系数
        UA2系数
        UB2系数
        UC2系数
        IA系数
        IB系数
        IC系数
        市电Uab1
        市电Ubc1
        市电Uca1
        发电Uab2
        发电Ubc2
        发电Uca2
        油压电阻型系数
        液位电阻型系数
        可编程传感器1系数
        可编程传感器2系数
        电池电压系数
        ''' <summary>
        ''' This item is 20 here, while Monitor's D正电压 is 25, so an Adjust value cannot serve as a
        ''' Monitor index or the other way round.
        ''' </summary>
        D正电压系数
        电池组电压系数
        功率因数系数
        市电PF1
        市电PF2
        市电PF3
        保留1
        保留2
        保留3
        发电PF1
        发电PF2
        发电PF3
        发电LLPF1
        发电LLPF2
        发电LLPF3
        控制器型号
        总数
    End Enum
    ''' <summary>
    ''' There are eleven members valued 0 to 10 and no 总数, so any count of these members must come
    ''' from elsewhere, such as [Enum].GetValues.
    ''' </summary>
    Public Enum Fun_05 '遥控开关操作
        开机
        停机
        试机
        自动
        手动
        ''' <summary>
        ''' The four ATS operations are 5 through 8; 保留 at 9 keeps 遥控开门 at 10.
        ''' </summary>
        ATS1发电合分闸
        ATS1市电合分闸
        ATS2发电合分闸
        ATS2市电合分闸
        保留
        遥控开门
    End Enum
    '校准 时间
    Public Enum AdjustDateTime
        控制器时间年
        控制器时间月
        控制器时间日
        控制器时间星期
        控制器时间时
        控制器时间分
        控制器时间秒
        总数
    End Enum
    '监控
    Public Enum Monitor
        市电UA '       1
        市电UB '       2
        市电UC '       3
        市电UAB '       4
        市电UBC '       5
        市电UCA '       6
        市电频率 '       7
        发电UA '       8
        发电UB '       9
        发电UC '       10
        发电UAB '       11
        发电UBC '       12
        发电UCA '       13
        发电频率 '       14
        ''' <summary>
        ''' The trailing comments count from 1 while the values count from 0, so A相电流 is 14 even
        ''' though its comment reads 15; using the comment number as an index would land on the next
        ''' item.
        ''' </summary>
        A相电流 '       15
        B相电流 '       16
        C相电流 '       17
        水温温度值 '       18
        水温电阻值 '       19
        油压值 '       20
        油压电阻值 '       21
        液位值 '       22
        液位电阻值 '       23
        转速 '       24
        电池电压 '       25
        D正电压 '       26
        有功功率 '       27
        无功功率 '       28
        视在功率 '       29
        功率因数 '       30
        可编程传感器值 '       31
        可编程传感器电阻值 '       32
        维护倒计时小时 '       33
        维护倒计时分 '       34
        发电机状态 '       35
        发电机状态延时 '       36
        自动运行状态 '       37
        自动运行状态延时 '       38
        ''' <summary>
        ''' This pair is 38 and 39, while the ATS2 pair sits at 59 and 60.
        ''' </summary>
        ATS运行状态 '       39
        ATS运行状态延时 '       40
        市电状态 '       41
        市电状态延时 '       42
        油机运行累计小时高位 '       43
        油机运行累计小时低位 '       44
        油机运行累计分钟 '       45
        油机运行累计秒种 '       46
        累计开机次数高位 '       47
        累计开机次数低位 '       48
        累计电能高位 '       49
        累计电能低位 '       50
        软件版本 '       51
        控制器硬件版本 '       52
        ''' <summary>
        ''' Per-phase active power is 52 to 54, well away from the total 有功功率 at 26.
        ''' </summary>
        A相有功功率 '       53
        B相有功功率 '       54
        C相有功功率 '       55
        负载输出百分比 '       56
        保留3 '       57
        保留4 '       58
        冷却液位 '       59
        ''' <summary>
        ''' ATS2状态 is 59 and ATS2延时值 is 60; the last item, 市电C相相位, is 95, so 总数 is 96.
        ''' </summary>
        ATS2状态 '       60
        ATS2延时值 '       61
        保留5 '       62
        保留6 '       63
        电池组电压值 '       64
        可编程传感器1值 '       65
        可编程传感器1电阻值 '       66
        可编程传感器2值 '       67
        可编程传感器2电阻值 '       68
        累计燃油消耗低位 '       69
        累计燃油消耗高位 '       70
        单片机内部温度 '       71
        控制器型号 '       72
        控制器时间年 '       73
        控制器时间月 '       74
        控制器时间日 '       75
        控制器时间星期 '       76
        控制器时间时 '       77
        控制器时间分 '       78
        控制器时间秒 '       79
        发布年 '       80
        发布月 '       81
        发布日 '       82
        保留7 '       83
        保留8 '       84
        保留9 '       85
        保留10 '       86
        保留11 '       87
        保留12 '       88
        保留13 '       89
        保留14 '       90
        发电A相相位 '       91
        发电B相相位 '       92
        发电C相相位 '       93
        市电A相相位 '       94
        市电B相相位 '       95
        市电C相相位 '       96

        总数
    End Enum
End Module
