Public Module Mod_ComProtocol
    '======================================================================================
    Public Const Addr_ModuleInfo_Fun04 As UInteger = 0

    ''' <summary>
    ''' Ordinals are register offsets from Addr_ModuleInfo_Fun04: 0..9 name, 10..14 version, 15
    ''' model. 总数 gives the 16 registers ReadModuleInfo reads.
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
        总数
    End Enum
 
End Module
'======================================================================================
