Module Define_4020T
    ''' <summary>
    ''' Upper bounds are inclusive, so RealTimeData holds 96 words and JZSJData holds 36. The 16 coil
    ''' bytes are FormMain's RealTimeByteData, which ReadWriteData fills.
    ''' </summary>
    Public ReadOnly Property RealTimeByteData As Byte()
        Get
            Return FormMain.RealTimeByteData
        End Get
    End Property
    Public RealTimeData(95) As UInt16
    ''' <summary>
    ''' JZDataBuf and EventRecord stay Nothing until sized elsewhere, so size them before any index
    ''' is read. InData and Tmr_Rxd_Flag are FormMain's, which ReadWriteData fills.
    ''' </summary>
    Public WorkNum As Byte = 1
    Public ReadModdataCount As Integer
    Public JZSJData(35) As UInt16
    Public JZDataBuf() As Long
    Public ReadValueFlag As Boolean = False
    Public isLoadPicture As Boolean
    ''' <summary>True while the start-screen picture dialog (warnFrm) is open.</summary>
    Public warnFrmShow As Boolean
    Public BigConfig_1000 As BigConfig
    Public BigConfig_1100 As BigConfig
    Public BigConfig_1200 As BigConfig
    Public BigConfig_1300 As BigConfig
    Public BigConfig_1400 As BigConfig
    Public BigConfig_1500 As BigConfig
    Public BigConfig_1600 As BigConfig
    Public BigConfig_1800 As BigConfig
    Public BigConfig_1900 As BigConfig
    Public BigConfig_2000 As BigConfig
    Public BigConfig_2100 As BigConfig
    Public BigConfig_2200 As BigConfig
    Public BigConfig_2300 As BigConfig
    Public DisCurve As Curve
    ''' <summary>
    ''' CurveDefine is a structure, so changing a copy of it leaves this shared value unchanged.
    ''' </summary>
    Public CurveDefine As _CurveDefine
    Structure Curve
        Dim Points() As Point
    End Structure
    Structure _CurveDefine
        Dim Sensor_Aux As Boolean
        Dim Sensor_Aux_BaseX As Integer
        Dim Sensor_Aux_BaseY As Integer
        Dim Curve_Type As _Curve_Type
        Dim Curve_User As Boolean
        Dim Curve_DefineName As _Curve_DefineName
        Dim Curve_Index As Byte
        Dim Curve_Name As String
        Dim Curve_Caption As String
    End Structure
    ''' <summary>
    ''' In both enums the members number 0, 1, 2 in declaration order, so reordering them changes
    ''' every stored value.
    ''' </summary>
    Enum _Curve_DefineName
        自定义电阻曲线
        自定义4_20mA
        自定义0_5V
    End Enum
    Enum _Curve_Type
        温度
        油压
        液位
    End Enum

    ''' <summary>
    ''' 事件纪录结构
    ''' </summary>
    Public Structure _EventRecord
        Dim EventType As String
        Dim EventItem As String
        Dim EventDate As String
        Dim EventTime As String
    End Structure

    Public IFWriteContrPassword As Boolean '=true 写控制器密码 ,=false，写屏密码
    Public ContrPassword As UInt16 = 318  '控制器密码
    Public ModPassword As UInt16 '模式选择密码
    Public Const EventAddr As UInt32 = 10000 '事件纪录起始地址	
    Public Const EventCount As UInt16 = 398 '事件纪录个数
    ''' <summary>Words per event record: type, item and the module's clock words (AdjustDateTime), see ReadEventlog.</summary>
    Public Const EventWords As UInt16 = 2 + AdjustDateTime.总数
    ''' <summary>
    ''' 报警用
    ''' </summary>
    Public EventRecord() As _EventRecord

    ''' <summary>
    ''' Calibration page buffers by channel group: readings (ReadValue) and factors (ReadXishu).
    ''' </summary>
    Public Class ReadValue
        Public MainVolt(5) As UInt16
        Public GenVolt(5) As UInt16
        Public Current(2) As UInt16
        Public SensorD(3) As UInt16
        Public DCVolt(2) As UInt16
    End Class
    Public Class ReadXishu
        Inherits ReadValue
    End Class
End Module
