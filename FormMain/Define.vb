Public Module Define

    ''' <summary>
    ''' Ordinal values are the language numbers stored in InitValue(1).
    ''' </summary>
    Enum Language
        简体中文
        英文
        繁体中文
    End Enum
    Public CurrentContr As NorleNix.Common
    Public CurrentMonitorContr As New NorleNix.Common
    Public OperatePower As Byte '操作权限
    Public InitStr() As String = {"模块", "语言", "端口", "技术员1", "技术员2", "工程师", "Update"}
    ''' <summary>
    ''' Indices match InitStr: 0 module, 1 language, 2 port, 3..5 passwords, 6 update.
    ''' </summary>
    Public InitValue(6) As String '菜单项对应的值配置文件name项
    Public OperatePW(1, 1) As String '密码存储
    Public ErrorFunNumFlag As Boolean = False
    Public KeyName As String
    Public InData() As UShort
    Public CancelFlag As Byte = 1 '0:onCancel 1:onSuccess
    Public validController As Boolean
    Public FirstConnect As Boolean
    Public CurrentMonitorModuleName As String
    Public CurrentMonitorModuleVer As String
    Public CurrentDiffName As String
    ''' <summary>Link in use: 1 serial port COM, 2 USB, 3 TCP (TCPClient).</summary>
    Public ComStyle As Byte
    Public USB_Com As Boolean
    Public WithEvents COM As New System.IO.Ports.SerialPort
    Public TCPClient As NorleNix.ModbusTCP
    ''' <summary>CRC-16 registers that Calc_CRC folds each byte into (start &amp;HFF/&amp;HFF).</summary>
    Public CRCH, CRCL As Byte
    ''' <summary>Rolling sequence byte sent as the address over USB.</summary>
    Public YzCode As Byte
    Public Tmr_Rxd_Flag As Boolean
    ''' <summary>Coil bytes of the last function 1 read (128 coils), bit 0 of byte 0 = coil 0.</summary>
    Public RealTimeByteData(15) As Byte

    ''' <summary>Messages of Info; the tables below hold their text in each language, in this order.</summary>
    Public Enum info_Text
        提示
        读取数据失败
        读取配置完成
        写入数据失败
        模块配置写入完成
        密码错误或无权操作
        误差太大_不能写入
        通讯失败
        文件错误
        读历史记录成功
        读历史记录失败
        清除历史记录成功
        清除历史记录失败
        输入密码
    End Enum
    Public info_Text_C() As String = {"提示", "读取数据失败", "读取配置完成", "写入数据失败", "模块配置写入完成", "密码错误或无权操作", "误差太大，不能写入", "通讯失败", "文件错误", "读历史记录成功", "读历史记录失败", "清除历史记录成功", "清除历史记录失败", "输入密码"}
    Public info_Text_TW() As String = {"提示", "讀取數據失敗", "讀取配置完成", "寫入數據失敗", "模塊配置寫入完成", "密碼錯誤或無權操作", "誤差太大，不能寫入", "通訊失敗", "文件錯誤", "讀歷史記錄成功", "讀歷史記錄失敗", "清除歷史記錄成功", "清除歷史記錄失敗", "輸入密碼"}
    Public info_Text_E() As String = {"Prompt", "Failed to read data", "Configuration read", "Failed to write data", "Configuration written", "Wrong password or no permission", "Error too large, cannot write", "Communication failed", "File error", "Event log read", "Failed to read event log", "Event log cleared", "Failed to clear event log", "Input password"}
End Module
