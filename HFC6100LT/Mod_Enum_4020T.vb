''' <summary>Register addresses of the HFC6100LT blocks.</summary>
Module Mod_Enum_4020T
    Public Addr_Config_1000 As UShort = 1000
    Public Addr_Adjust_9000 As UShort = 9000
End Module
