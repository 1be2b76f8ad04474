''' <summary>
''' Texts of the HFC6100LT pages in the three languages (index = the stored value or bit). The
''' item names are this program's own wording: no list from the device is at hand.
''' </summary>
Module ParaSet_4020T
    ''' <summary>Input functions (words 212 + 3 × (n − 1)).</summary>
    Public Input_20_C() As String = {"未使用", "用户自定义", "紧急停机", "远程启动", "远程停止", "风机1故障", "风机2故障", "风机3故障", "风机4故障", "风机5故障", "风机6故障", "风机7故障", "风机8故障", "风机9故障", "风机10故障", "风机11故障", "风机12故障", "灯测试", "报警消音", "报警复位"}
    Public Input_20_TW() As String = {"未使用", "用戶自定義", "緊急停機", "遠程啟動", "遠程停止", "風機1故障", "風機2故障", "風機3故障", "風機4故障", "風機5故障", "風機6故障", "風機7故障", "風機8故障", "風機9故障", "風機10故障", "風機11故障", "風機12故障", "燈測試", "報警消音", "報警復位"}
    Public Input_20_E() As String = {"Not Used", "User Defined", "Emergency Stop", "Remote Start", "Remote Stop", "Fan 1 Fault", "Fan 2 Fault", "Fan 3 Fault", "Fan 4 Fault", "Fan 5 Fault", "Fan 6 Fault", "Fan 7 Fault", "Fan 8 Fault", "Fan 9 Fault", "Fan 10 Fault", "Fan 11 Fault", "Fan 12 Fault", "Lamp Test", "Alarm Mute", "Alarm Reset"}
    ''' <summary>Input active type (words 213 + 3 × (n − 1)).</summary>
    Public InputAv_C() As String = {"闭合有效", "断开有效"}
    Public InputAv_TW() As String = {"閉合有效", "斷開有效"}
    Public InputAv_E() As String = {"Close to Active", "Open to Active"}
    ''' <summary>Output functions (words 183 + 2 × (n − 1)); 1 to 5 are the fans of sensor 1 to 5.</summary>
    Public Output_20_C() As String = {"未使用", "传感器1风机", "传感器2风机", "传感器3风机", "传感器4风机", "传感器5风机", "公共报警", "停机报警", "警告报警", "自动模式", "手动模式", "远程控制", "电池电压高", "电池电压低", "传感器开路", "紧急停机", "系统就绪", "LCD加热", "常通", "用户自定义"}
    Public Output_20_TW() As String = {"未使用", "傳感器1風機", "傳感器2風機", "傳感器3風機", "傳感器4風機", "傳感器5風機", "公共報警", "停機報警", "警告報警", "自動模式", "手動模式", "遠程控制", "電池電壓高", "電池電壓低", "傳感器開路", "緊急停機", "系統就緒", "LCD加熱", "常通", "用戶自定義"}
    Public Output_20_E() As String = {"Not Used", "Sensor 1 Fan", "Sensor 2 Fan", "Sensor 3 Fan", "Sensor 4 Fan", "Sensor 5 Fan", "Common Alarm", "Shutdown Alarm", "Warning Alarm", "Auto Mode", "Manual Mode", "Remote Control", "Battery Over Volt", "Battery Under Volt", "Sensor Open Circuit", "Emergency Stop", "System Ready", "LCD Heating", "Always On", "User Defined"}
    ''' <summary>Shutdown alarms, bit by bit: ShutDown1 coil byte 1, 2 byte 2, 3 byte 4, 4 byte 5, 5 byte 6.</summary>
    Public ShutDown1_C() As String = {"紧急停机", "传感器1高温", "传感器2高温", "传感器3高温", "传感器4高温", "传感器5高温", "电池电压高", "电池电压低"}
    Public ShutDown1_TW() As String = {"緊急停機", "傳感器1高溫", "傳感器2高溫", "傳感器3高溫", "傳感器4高溫", "傳感器5高溫", "電池電壓高", "電池電壓低"}
    Public ShutDown1_E() As String = {"Emergency Stop", "Sensor 1 High Temp", "Sensor 2 High Temp", "Sensor 3 High Temp", "Sensor 4 High Temp", "Sensor 5 High Temp", "Battery Over Volt", "Battery Under Volt"}
    Public ShutDown2_C() As String = {"传感器开路", "传感器短路"}
    Public ShutDown2_TW() As String = {"傳感器開路", "傳感器短路"}
    Public ShutDown2_E() As String = {"Sensor Open Circuit", "Sensor Short Circuit"}
    Public ShutDown3_C() As String = {"单片机温度高", "LCD温度高"}
    Public ShutDown3_TW() As String = {"單片機溫度高", "LCD溫度高"}
    Public ShutDown3_E() As String = {"MCU High Temp", "LCD High Temp"}
    Public ShutDown4_C() As String = {"风机1故障", "风机2故障", "风机3故障", "风机4故障", "风机5故障", "风机6故障", "风机7故障", "风机8故障"}
    Public ShutDown4_TW() As String = {"風機1故障", "風機2故障", "風機3故障", "風機4故障", "風機5故障", "風機6故障", "風機7故障", "風機8故障"}
    Public ShutDown4_E() As String = {"Fan 1 Fault", "Fan 2 Fault", "Fan 3 Fault", "Fan 4 Fault", "Fan 5 Fault", "Fan 6 Fault", "Fan 7 Fault", "Fan 8 Fault"}
    Public ShutDown5_C() As String = {"风机9故障", "风机10故障", "风机11故障", "风机12故障"}
    Public ShutDown5_TW() As String = {"風機9故障", "風機10故障", "風機11故障", "風機12故障"}
    Public ShutDown5_E() As String = {"Fan 9 Fault", "Fan 10 Fault", "Fan 11 Fault", "Fan 12 Fault"}

    ''' <summary>Heading of the shutdown alarm list.</summary>
    Public ReadOnly Property LabelShutdown() As String
        Get
            Return NorleNix.SharedFun.GetLanString(0, {"报警"}, {"報警"}, {"Alarm"})
        End Get
    End Property

    ''' <summary>
    ''' Shows the designer's simplified Chinese texts of Parent's controls in the current language:
    ''' a text found at index i of Str_C becomes Str_TW(i) or Str_E(i).
    ''' </summary>
    Public Sub SetLanText(ByVal Parent As Control, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String)
        For Each Ctrl As Control In Parent.Controls
            Dim i As Integer = Array.IndexOf(Str_C, Ctrl.Text)
            If i >= 0 Then Ctrl.Text = NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E)
            SetLanText(Ctrl, Str_C, Str_TW, Str_E)
        Next
    End Sub
End Module
