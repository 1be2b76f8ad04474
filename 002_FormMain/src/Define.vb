Module Define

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
    Public ModAddr As Byte
    Public InData() As UShort
    Public CancelFlag As Byte = 1 '0:onCancel 1:onSuccess
    Public validController As Boolean
    Public FirstConnect As Boolean
    Public CurrentMonitorModuleName As String
    Public CurrentMonitorModuleVer As String
End Module
