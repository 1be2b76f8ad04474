''' <summary>
''' State of the HFC6100LT part: the configuration block, the monitor words and the flags the
''' pages and the cycle share. The coil bytes (RealTimeByteData), InData and ModAddr are
''' FormMain's and NorleNix.Common's, the ones ReadWriteData fills.
''' </summary>
Public Module Define_4020T
    ''' <summary>322 words at Addr_Config_1000, built by Initvalue_4020T.SetInitvalue.</summary>
    Public BigConfig_1000 As BigConfig
    ''' <summary>Monitor registers 0 to &amp;H43 (the cycle's case 2).</summary>
    Public RealTimeData(&H43) As UShort
    ''' <summary>True: pages load their controls from BigConfig_1000 when enabled; False: they store them.</summary>
    Public ReadValueFlag As Boolean
    ''' <summary>True: word 269 (the controller password) is written with the configuration.</summary>
    Public IFWriteContrPassword As Boolean
    ''' <summary>Password word read from the module, which InPW asks for.</summary>
    Public ModPassword As UShort
    ''' <summary>Password typed in InPW.</summary>
    Public ContrPassword As UShort
    ''' <summary>Calibration words 9000 to 9010 (ComCmd.ReadJZData).</summary>
    Public JZSJData(10) As UShort
    ''' <summary>Words the cycle's case 9 writes from ComCmd.WriteJZData on; &amp;HFFFF = skip.</summary>
    Public JZDataBuf() As UShort = {}
    Public WorkNum As Integer
    Public ReadModdataCount As Integer
    ''' <summary>Channel the shared Sensor (1 to 5) and PWM (1 to 4) pages show.</summary>
    Public PWMNumber As Integer
    ''' <summary>Active shutdown alarm texts of the Fan Status page.</summary>
    Public ShutDownList As New List(Of String)

    ''' <summary>Outcome of ReadModulePassword.</summary>
    Public Enum ReadPWResult
        通讯失败
        密码正确
        密码错误
    End Enum
End Module
