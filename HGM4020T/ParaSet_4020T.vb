''' <summary>
''' Texts of the HGM4020T pages in the three languages (index = the stored value or bit). Alarm
''' names are the members of the JianKong enums in Mod_Enum_4020T, in their order; the other
''' item names are this program's own wording.
''' </summary>
Module ParaSet_4020T
    ''' <summary>
    ''' Messages of Info: FormMain's info_Text. ParaSet_4020T.info_Text.X reads the enum member X
    ''' through this field's type.
    ''' </summary>
    Public info_Text As FormMain.info_Text

    ''' <summary>Shutdown alarms of coil byte 1 (JianKong2).</summary>
    Public ShutDown1_C() As String = {"紧急停机", "超速报警停机", "欠速报警停机", "速度信号丢失停机", "过频报警停机", "欠频报警停机", "过压报警停机", "欠压报警停机"}
    ''' <summary>
    ''' The Traditional Chinese and English arrays run parallel to the _C array above, index for
    ''' index. Entry i of each names bit i of the same byte, so any reorder must be repeated in all
    ''' three.
    ''' </summary>
    Public ShutDown1_TW() As String = {"緊急停機", "超速報警停機", "欠速報警停機", "速度信號丟失停機", "過頻報警停機", "欠頻報警停機", "過壓報警停機", "欠壓報警停機"}
    Public ShutDown1_E() As String = {"Emergency Stop", "Overspeed Shutdown", "Underspeed Shutdown", "Loss of Speed Signal Shutdown", "Over Frequency Shutdown", "Under Frequency Shutdown", "Over Voltage Shutdown", "Under Voltage Shutdown"}
    ''' <summary>Shutdown alarms of coil byte 2 (JianKong3).</summary>
    Public ShutDown2_C() As String = {"发电过流停机", "起动失败", "水温高停机输入报警", "油压低报警停机", "频率丢失报警", "输入口停机报警", "燃油位低停机报警", "保留1"}
    ''' <summary>
    ''' Bit 7 is a reserved slot. The Chinese sets keep the name 保留1 and English gives Reserved 1,
    ''' which keeps each set at eight entries.
    ''' </summary>
    Public ShutDown2_TW() As String = {"發電過流停機", "起動失敗", "水溫高停機輸入報警", "油壓低報警停機", "頻率丟失報警", "輸入口停機報警", "燃油位低停機報警", "保留1"}
    Public ShutDown2_E() As String = {"Gen Over Current Shutdown", "Fail to Start", "High Temp Shutdown Input", "Low Oil Pressure Shutdown", "Loss of Frequency", "Input Shutdown", "Low Fuel Level Shutdown", "Reserved 1"}
    ''' <summary>Shutdown alarms of coil byte 12 (JianKong13).</summary>
    Public ShutDown3_C() As String = {"油压传感器开路停机", "液位传感器开路停机", "可编程传感器1开路停机", "可编程传感器2开路停机", "可编程传感器1停机", "可编程传感器2停机", "过功率停机报警", "维护时间到停机"}
    ''' <summary>
    ''' Bit 0 is the oil pressure sensor open shutdown and bit 7 the maintenance-due shutdown,
    ''' matching JianKong13 values 0 and 7.
    ''' </summary>
    Public ShutDown3_TW() As String = {"油壓傳感器開路停機", "液位傳感器開路停機", "可編程傳感器1開路停機", "可編程傳感器2開路停機", "可編程傳感器1停機", "可編程傳感器2停機", "過功率停機報警", "維護時間到停機"}
    Public ShutDown3_E() As String = {"Oil Pressure Sensor Open Shutdown", "Level Sensor Open Shutdown", "Aux Sensor 1 Open Shutdown", "Aux Sensor 2 Open Shutdown", "Aux Sensor 1 Shutdown", "Aux Sensor 2 Shutdown", "Over Power Shutdown", "Maintenance Due Shutdown"}
    ''' <summary>Coil byte 13 (JianKong14): bits 0 to 3 shutdowns, 4 to 7 trips.</summary>
    Public ShutDown4_C() As String = {"保留1", "保留2", "保留3", "保留4", "过功率跳闸停机", "过流跳闸停机", "保留5", "保留6"}
    ''' <summary>
    ''' The four reserved names hold the trips at indexes 4 and 5, the values 过功率跳闸停机 and 过流跳闸停机
    ''' take in JianKong14.
    ''' </summary>
    Public ShutDown4_TW() As String = {"保留1", "保留2", "保留3", "保留4", "過功率跳閘停機", "過流跳閘停機", "保留5", "保留6"}
    Public ShutDown4_E() As String = {"Reserved 1", "Reserved 2", "Reserved 3", "Reserved 4", "Over Power Trip", "Over Current Trip", "Reserved 5", "Reserved 6"}
    ''' <summary>Warnings of coil byte 3 (JianKong4).</summary>
    Public Alarm1_C() As String = {"保留1", "油压低警告报警", "发电过流保留", "停机失败警告报警", "油位低警告", "充电失败警告", "电池电压过低警告报警", "电池电压过高警告报警"}
    ''' <summary>
    ''' Index 2 is a reserved over-current slot; the English text marks it "(Reserved)" so the later
    ''' bits keep their positions.
    ''' </summary>
    Public Alarm1_TW() As String = {"保留1", "油壓低警告報警", "發電過流保留", "停機失敗警告報警", "油位低警告", "充電失敗警告", "電池電壓過低警告報警", "電池電壓過高警告報警"}
    Public Alarm1_E() As String = {"Reserved 1", "Low Oil Pressure Warning", "Gen Over Current (Reserved)", "Fail to Stop Warning", "Low Fuel Level Warning", "Charge Failure Warning", "Battery Under Voltage Warning", "Battery Over Voltage Warning"}
    ''' <summary>Warnings of coil byte 4 (JianKong5).</summary>
    Public Alarm2_C() As String = {"输入口警告报警", "速度信号丢失警告", "机房温度高警告报警", "保留1", "油压传感器开路警告", "燃油位传感器开路警告", "可编程传感器1开路警告", "可编程传感器2开路警告"}
    ''' <summary>
    ''' Index 3 is reserved, and the sensor-open warnings fill bits 4 to 7.
    ''' </summary>
    Public Alarm2_TW() As String = {"輸入口警告報警", "速度信號丟失警告", "機房溫度高警告報警", "保留1", "油壓傳感器開路警告", "燃油位傳感器開路警告", "可編程傳感器1開路警告", "可編程傳感器2開路警告"}
    Public Alarm2_E() As String = {"Input Warning", "Loss of Speed Signal Warning", "High Room Temp Warning", "Reserved 1", "Oil Pressure Sensor Open Warning", "Fuel Level Sensor Open Warning", "Aux Sensor 1 Open Warning", "Aux Sensor 2 Open Warning"}
    ''' <summary>Warnings of coil byte 9 (JianKong10).</summary>
    Public Alarm3_C() As String = {"保留1", "发电过压警告", "发电欠压警告", "发电过频警告", "发电欠频警告", "发电过流警告", "保留2", "保留3"}
    ''' <summary>
    ''' Index 0 and the last two entries are reserved; the generator warnings take bits 1 to 5.
    ''' </summary>
    Public Alarm3_TW() As String = {"保留1", "發電過壓警告", "發電欠壓警告", "發電過頻警告", "發電欠頻警告", "發電過流警告", "保留2", "保留3"}
    Public Alarm3_E() As String = {"Reserved 1", "Gen Over Voltage Warning", "Gen Under Voltage Warning", "Gen Over Frequency Warning", "Gen Under Frequency Warning", "Gen Over Current Warning", "Reserved 2", "Reserved 3"}
    ''' <summary>Warnings of coil byte 10 (JianKong11).</summary>
    Public Alarm4_C() As String = {"可编程传感器1警告", "可编程传感器2警告", "过功率警告报警", "维护时间到警告", "充电器充电失败警告", "燃油位低输入警告", "电池组电压低警告", "门禁输入警告"}
    ''' <summary>
    ''' All eight bits of this byte carry a named warning.
    ''' </summary>
    Public Alarm4_TW() As String = {"可編程傳感器1警告", "可編程傳感器2警告", "過功率警告報警", "維護時間到警告", "充電器充電失敗警告", "燃油位低輸入警告", "電池組電壓低警告", "門禁輸入警告"}
    Public Alarm4_E() As String = {"Aux Sensor 1 Warning", "Aux Sensor 2 Warning", "Over Power Warning", "Maintenance Due Warning", "Charger Failure Warning", "Low Fuel Level Input Warning", "Battery Pile Low Voltage Warning", "Door Open Warning"}
    ''' <summary>Warnings of coil byte 11 (JianKong12).</summary>
    Public Alarm5_C() As String = {"ATS1转换失败警告", "ATS2转换失败警告", "保留1", "保留2", "保留3", "保留4", "保留5", "保留6"}
    ''' <summary>
    ''' Only bits 0 and 1 are named, one transfer failure per ATS.
    ''' </summary>
    Public Alarm5_TW() As String = {"ATS1轉換失敗警告", "ATS2轉換失敗警告", "保留1", "保留2", "保留3", "保留4", "保留5", "保留6"}
    Public Alarm5_E() As String = {"ATS1 Transfer Failure Warning", "ATS2 Transfer Failure Warning", "Reserved 1", "Reserved 2", "Reserved 3", "Reserved 4", "Reserved 5", "Reserved 6"}

    ''' <summary>Generator state (monitor word 34).</summary>
    Public GensStatus_C() As String = {"待机", "预热", "燃油输出", "起动", "起动间隔", "安全运行", "开机怠速", "高速暖机", "等待带载", "正常运行", "高速散热", "停机怠速", "得电停机", "等待停稳", "停机失败"}
    ''' <summary>
    ''' Fifteen states indexed by the value of the state word: 0 is standby and 14 is fail to stop.
    ''' A value of 15 or more has no text in these arrays.
    ''' </summary>
    Public GensStatus_TW() As String = {"待機", "預熱", "燃油輸出", "起動", "起動間隔", "安全運行", "開機怠速", "高速暖機", "等待帶載", "正常運行", "高速散熱", "停機怠速", "得電停機", "等待停穩", "停機失敗"}
    Public GensStatus_E() As String = {"Standby", "Preheat", "Fuel Output", "Cranking", "Crank Rest", "Safety On", "Start Idle", "Warming Up", "Wait for Load", "Normal Running", "Cooling", "Stop Idle", "ETS Hold", "Wait for Stop", "Fail to Stop"}
    ''' <summary>ATS state (monitor words 38 and 59).</summary>
    Public ATSState4020T_C() As String = {"空闲", "合闸延时", "分闸延时", "转换间隔", "合闸检测"}
    ''' <summary>
    ''' Five states, values 0 to 4. The one set of names serves both ATS state words.
    ''' </summary>
    Public ATSState4020T_TW() As String = {"空閒", "合閘延時", "分閘延時", "轉換間隔", "合閘檢測"}
    Public ATSState4020T_E() As String = {"Idle", "Close Delay", "Open Delay", "Transfer Interval", "Close Check"}
    ''' <summary>Auto run state (monitor word 36).</summary>
    Public RemoteStartStatus_C() As String = {"开机延时", "停机延时"}
    ''' <summary>
    ''' Two entries, so only the values 0 and 1 of the auto run state have text.
    ''' </summary>
    Public RemoteStartStatus_TW() As String = {"開機延時", "停機延時"}
    Public RemoteStartStatus_E() As String = {"Start Delay", "Stop Delay"}
    ''' <summary>Mains state (monitor word 40).</summary>
    Public MainStatus_C() As String = {"市电正常", "市电异常"}
    ''' <summary>
    ''' 0 is mains normal and 1 mains abnormal.
    ''' </summary>
    Public MainStatus_TW() As String = {"市電正常", "市電異常"}
    Public MainStatus_E() As String = {"Mains Normal", "Mains Abnormal"}

    ''' <summary>Input functions (Config_1800 word 3 × (n − 1)).</summary>
    Public Input_20_C() As String = {"未使用", "高温停机", "低油压停机", "警告输入", "停机输入", "燃油位低警告", "燃油位低停机", "冷却液位低", "门禁输入", "远程开机", "远程停机", "禁止自动开机", "自动模式", "手动模式", "停机模式", "测试模式", "按键锁定", "报警静音", "报警复位", "充电器故障", "用户自定义", "开关合闸反馈", "电池组电压低", "机房温度高"}
    ''' <summary>
    ''' Twenty-four functions indexed by the value of an input's setting word. Input 5's setting
    ''' sits at Config_1800 value 12.
    ''' </summary>
    Public Input_20_TW() As String = {"未使用", "高溫停機", "低油壓停機", "警告輸入", "停機輸入", "燃油位低警告", "燃油位低停機", "冷卻液位低", "門禁輸入", "遠程開機", "遠程停機", "禁止自動開機", "自動模式", "手動模式", "停機模式", "測試模式", "按鍵鎖定", "報警靜音", "報警復位", "充電器故障", "用戶自定義", "開關合閘反饋", "電池組電壓低", "機房溫度高"}
    Public Input_20_E() As String = {"Not Used", "High Temp Shutdown", "Low Oil Pressure Shutdown", "Warning Input", "Shutdown Input", "Low Fuel Level Warning", "Low Fuel Level Shutdown", "Low Coolant Level", "Door Open Input", "Remote Start", "Remote Stop", "Inhibit Auto Start", "Auto Mode", "Manual Mode", "Stop Mode", "Test Mode", "Panel Lock", "Alarm Mute", "Alarm Reset", "Charger Failure", "User Defined", "Switch Closed Feedback", "Battery Pile Low Voltage", "High Room Temp"}
    ''' <summary>Output functions (Config_1900).</summary>
    Public Output_20_C() As String = {"未使用", "公共报警", "公共警告", "公共停机", "公共跳闸", "燃油输出", "起动输出", "怠速控制", "高速控制", "预热控制", "得电停机", "燃油泵控制", "ATS1市电合闸", "ATS1发电合闸", "ATS2市电合闸", "ATS2发电合闸", "发电正常", "市电正常", "自动模式", "手动模式", "用户自定义", "遥控开门", "百叶窗控制", "散热风扇"}
    ''' <summary>
    ''' Twenty-four functions indexed by the value stored in each of the five output setting words
    ''' of Config_1900.
    ''' </summary>
    Public Output_20_TW() As String = {"未使用", "公共報警", "公共警告", "公共停機", "公共跳閘", "燃油輸出", "起動輸出", "怠速控制", "高速控制", "預熱控制", "得電停機", "燃油泵控制", "ATS1市電合閘", "ATS1發電合閘", "ATS2市電合閘", "ATS2發電合閘", "發電正常", "市電正常", "自動模式", "手動模式", "用戶自定義", "遙控開門", "百葉窗控制", "散熱風扇"}
    Public Output_20_E() As String = {"Not Used", "Common Alarm", "Common Warning", "Common Shutdown", "Common Trip", "Fuel Output", "Crank Output", "Idle Control", "High Speed Control", "Preheat Control", "ETS Solenoid", "Fuel Pump Control", "ATS1 Close Mains", "ATS1 Close Gen", "ATS2 Close Mains", "ATS2 Close Gen", "Gen Normal", "Mains Normal", "Auto Mode", "Manual Mode", "User Defined", "Remote Door Open", "Louver Control", "Cooling Fan"}

    ''' <summary>AC system (Config_1000 word 0).</summary>
    Public MainsType_C() As String = {"三相四线", "三相三线", "单相两线", "两相三线"}
    ''' <summary>
    ''' Index 0 is three-phase four-wire. The short English forms keep the same order.
    ''' </summary>
    Public MainsType_TW() As String = {"三相四線", "三相三線", "單相兩線", "兩相三線"}
    Public MainsType_E() As String = {"3P4W", "3P3W", "1P2W", "2P3W"}
    ''' <summary>Over current / over power action (Config_1400 words 3 and 7).</summary>
    Public Load_Action_C() As String = {"警告", "停机", "跳闸停机"}
    ''' <summary>
    ''' One list serves both the over-current action and the over-power action, so both words take
    ''' the same values 0 to 2.
    ''' </summary>
    Public Load_Action_TW() As String = {"警告", "停機", "跳閘停機"}
    Public Load_Action_E() As String = {"Warning", "Shutdown", "Trip and Stop"}
    ''' <summary>Over current delay type (Config_1400 word 5).</summary>
    Public DelayType_C() As String = {"定时限", "反时限"}
    ''' <summary>
    ''' 0 is a definite-time delay and 1 an inverse-time delay.
    ''' </summary>
    Public DelayType_TW() As String = {"定時限", "反時限"}
    Public DelayType_E() As String = {"Definite Time", "Inverse Time"}
    ''' <summary>Power-on mode (Config_2000 word 0).</summary>
    Public SDModule_C() As String = {"停机模式", "手动模式", "自动模式"}
    ''' <summary>
    ''' The order is stop, manual, auto. This differs from the mode bits of JianKong6 (test, auto,
    ''' manual, stop), so these indexes are not those bit numbers.
    ''' </summary>
    Public SDModule_TW() As String = {"停機模式", "手動模式", "自動模式"}
    Public SDModule_E() As String = {"Stop Mode", "Manual Mode", "Auto Mode"}
    ''' <summary>Module display language (Config_2000 word 2).</summary>
    Public Language_C() As String = {"简体中文", "English"}
    ''' <summary>
    ''' 0 is Chinese and 1 English on the module's own display; the English caption for 0 is just
    ''' "Chinese".
    ''' </summary>
    Public Language_TW() As String = {"簡體中文", "English"}
    Public Language_E() As String = {"Chinese", "English"}
    ''' <summary>Terminal 9 as output 4 or input 5 (Config_2000 word 6).</summary>
    Public T9Select_C() As String = {"可编程输出口4", "可编程输入口5"}
    ''' <summary>
    ''' 0 makes terminal 9 output 4 and 1 makes it input 5.
    ''' </summary>
    Public T9Select_TW() As String = {"可編程輸出口4", "可編程輸入口5"}
    Public T9Select_E() As String = {"Output 4", "Input 5"}
    ''' <summary>Scheduled run with or without load (Config_2200 word 7).</summary>
    Public DaiZai_C() As String = {"不带载", "带载"}
    ''' <summary>
    ''' 0 runs the scheduled start off load and 1 on load.
    ''' </summary>
    Public DaiZai_TW() As String = {"不帶載", "帶載"}
    Public DaiZai_E() As String = {"Off Load", "On Load"}
    ''' <summary>Schedule period.</summary>
    Public Cycle_C() As String = {"每月", "每周", "每天"}
    ''' <summary>
    ''' Frm_Stop_4020T fills its period box from this triple. Index 1 (weekly) switches the day list
    ''' to the Week_ arrays and stores it in 不开机周. Index 2 (daily) hides the day row.
    ''' </summary>
    Public Cycle_TW() As String = {"每月", "每周", "每天"}
    Public Cycle_E() As String = {"Monthly", "Weekly", "Daily"}
    ''' <summary>Day of the month, index = day − 1.</summary>
    Public Day_C() As String = {"1日", "2日", "3日", "4日", "5日", "6日", "7日", "8日", "9日", "10日", "11日", "12日", "13日", "14日", "15日", "16日", "17日", "18日", "19日", "20日", "21日", "22日", "23日", "24日", "25日", "26日", "27日", "28日", "29日", "30日", "31日"}
    ''' <summary>
    ''' Thirty-one entries. Frm_Stop_4020T stores the index plus one, so 1日 at index 0 is stored as
    ''' 1 and 31日 at index 30 as 31.
    ''' </summary>
    Public Day_TW() As String = {"1日", "2日", "3日", "4日", "5日", "6日", "7日", "8日", "9日", "10日", "11日", "12日", "13日", "14日", "15日", "16日", "17日", "18日", "19日", "20日", "21日", "22日", "23日", "24日", "25日", "26日", "27日", "28日", "29日", "30日", "31日"}
    Public Day_E() As String = {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"}
    ''' <summary>Day of the week.</summary>
    Public Week_C() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    ''' <summary>
    ''' Sunday is first, at index 0, which is the same numbering as .NET DayOfWeek that SetClock
    ''' writes to the week word. Frm_Stop_4020T stores the index directly, so Wednesday becomes 3.
    ''' </summary>
    Public Week_TW() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public Week_E() As String = {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}
    ''' <summary>Stop condition of the battery pile start (Config_2300 word 3).</summary>
    Public PileStartStopCondition_C() As String = {"电池组电压到上限", "充电完成时间到", "负载电流低于下限"}
    ''' <summary>
    ''' The three conditions match the Config_2200 limits 电池组电压上限, 电池组充电完成时间 and 负载电流下限, indexed 0
    ''' to 2.
    ''' </summary>
    Public PileStartStopCondition_TW() As String = {"電池組電壓到上限", "充電完成時間到", "負載電流低於下限"}
    Public PileStartStopCondition_E() As String = {"Pile Volt Upper Limit", "Charge Finish Time", "Under Current"}
    ''' <summary>Event record type (ReadEventlog); 0 is an empty slot.</summary>
    Public EventType_C() As String = {"", "停机", "跳闸", "警告"}
    ''' <summary>
    ''' Value 0 maps to empty text, so an unused record slot shows no type. 1 is shutdown, 2 trip
    ''' and 3 warning.
    ''' </summary>
    Public EventType_TW() As String = {"", "停機", "跳閘", "警告"}
    Public EventType_E() As String = {"", "Shutdown", "Trip", "Warning"}
End Module
