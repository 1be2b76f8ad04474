''' <summary>
''' Builds the default contents of each configuration block and attaches them to the BigConfig_
''' fields declared in Define_4020T. Each block has a module-level UInt16 array whose name carries a
''' number from 1000 to 2300. SetInitvalue first writes a literal into every slot of every array. It
''' then constructs one BigConfig per block from that array, a Mod_Enum_4020T address and a word
''' count. The BigConfig_ fields stay Nothing until SetInitvalue has run, so it must be called
''' before any code reads them.
''' </summary>
Module Initvalue_4020T
    ''' <summary>
    ''' Declared upper bounds are inclusive, so each array holds one more word than its bound;
    ''' InitValue_Config_1000(5) has 6 words. These lengths are the counts passed to the BigConfig
    ''' constructors at the end of SetInitvalue, so changing a bound here means changing that count
    ''' too.
    ''' </summary>
    Public InitValue_Config_1000(5) As UInt16       '市电检测值
    Public InitValue_Config_1100(12) As UInt16      '设置1
    Public InitValue_Config_1200(12) As UInt16      '设置2
    Public InitValue_Config_1300(13) As UInt16      '发动机参数
    Public InitValue_Config_1400(10) As UInt16      '时间设置
    Public InitValue_Config_1500(5) As UInt16      '频率设置
    Public InitValue_Config_1600(116) As UInt16     '报警设置
    Public InitValue_Config_1800(20) As UInt16     '保养设置
    Public InitValue_Config_1900(4) As UInt16     '油压表
    Public InitValue_Config_2000(6) As UInt16     '多功能输出
    Public InitValue_Config_2100(13) As UInt16     '通讯设置1
    Public InitValue_Config_2200(20) As UInt16     '通讯设置2
    Public InitValue_Config_2300(5) As UInt16     '负载调整


    ''' <summary>
    ''' Every index of every array is assigned a literal, including the ones set to 0, so calling
    ''' this again after values were edited restores every word to its default before the BigConfig
    ''' objects are rebuilt. The BigConfig calls come last so each array already holds its defaults
    ''' when it is passed in.
    ''' </summary>
    Public Sub SetInitvalue()



        'port_1000
        InitValue_Config_1000(0) = 0
        ' A new UInt16 array already starts at 0, so zero writes such as index 0 above change
        ' nothing on the first call. They matter on later calls, when they reset a slot that was
        ' changed since then.
        InitValue_Config_1000(1) = 10
        InitValue_Config_1000(2) = 5
        InitValue_Config_1000(3) = 184
        InitValue_Config_1000(4) = 276
        InitValue_Config_1000(5) = 0
        ' port_1100
        InitValue_Config_1100(0) = 1
        InitValue_Config_1100(1) = 1
        InitValue_Config_1100(2) = 0
        InitValue_Config_1100(3) = 8
        InitValue_Config_1100(4) = 10
        InitValue_Config_1100(5) = 10
        InitValue_Config_1100(6) = 0
        InitValue_Config_1100(7) = 10
        InitValue_Config_1100(8) = 10
        InitValue_Config_1100(9) = 0
        InitValue_Config_1100(10) = 20
        InitValue_Config_1100(11) = 0
        InitValue_Config_1100(12) = 0

        ' port_1200
        InitValue_Config_1200(0) = 1180     '118.0
        ' These integers are ten times the figure in their trailing comments, as with 1180 for
        ' 118.0, because UInt16 has no fraction. Only the entries carrying such a comment show
        ' that scale.
        InitValue_Config_1200(1) = 1200    '120.0
        InitValue_Config_1200(2) = 1710    '171.0
        ' Indices 6, 4, 5 and 3 are written out of order here. Each of 0 through 12 is still
        ' written exactly once, so the order has no effect on the result.
        InitValue_Config_1200(6) = 60
        InitValue_Config_1200(4) = 330    '33.0
        InitValue_Config_1200(5) = 80
        InitValue_Config_1200(3) = 50
        InitValue_Config_1200(7) = 3
        InitValue_Config_1200(8) = 2
        InitValue_Config_1200(9) = 360
        InitValue_Config_1200(10) = 140
        InitValue_Config_1200(11) = 200
        InitValue_Config_1200(12) = 0

        ' port_1300
        InitValue_Config_1300(0) = 0
        InitValue_Config_1300(1) = 4
        InitValue_Config_1300(2) = 276
        InitValue_Config_1300(3) = 100
        InitValue_Config_1300(4) = 184
        InitValue_Config_1300(5) = 100
        InitValue_Config_1300(6) = 570
        InitValue_Config_1300(7) = 20
        InitValue_Config_1300(8) = 400
        InitValue_Config_1300(9) = 100
        InitValue_Config_1300(10) = 253
        InitValue_Config_1300(11) = 193
        InitValue_Config_1300(12) = 550
        InitValue_Config_1300(13) = 420
        'port_1400
        InitValue_Config_1400(0) = 500
        InitValue_Config_1400(1) = 500
        InitValue_Config_1400(2) = 120
        InitValue_Config_1400(3) = 2
        InitValue_Config_1400(4) = 30
        InitValue_Config_1400(5) = 0
        InitValue_Config_1400(6) = 36
        InitValue_Config_1400(7) = 0
        ' UInt16 holds 0 to 65535, so literals such as 3040 fit. A constant above that range would
        ' not compile, because the constant expression cannot be represented in UInt16.
        InitValue_Config_1400(8) = 3040
        InitValue_Config_1400(9) = 2900
        InitValue_Config_1400(10) = 5
        'port_1500
        InitValue_Config_1500(0) = 10
        InitValue_Config_1500(1) = 50
        InitValue_Config_1500(2) = 50
        InitValue_Config_1500(3) = 50
        InitValue_Config_1500(4) = 0
        InitValue_Config_1500(5) = 0

        'port_1600
        InitValue_Config_1600(0) = 0
        ' This is the longest block, 117 words at indices 0 to 116, and 117 is the count given for
        ' it in the BigConfig call below. Every index is written with an explicit subscript, so
        ' inserting or removing a line does not shift the others.
        InitValue_Config_1600(1) = 8
        InitValue_Config_1600(2) = 1
        InitValue_Config_1600(3) = 0
        InitValue_Config_1600(4) = 103
        InitValue_Config_1600(5) = 0
        InitValue_Config_1600(6) = 124
        InitValue_Config_1600(7) = 250
        InitValue_Config_1600(8) = 350
        InitValue_Config_1600(9) = 590
        InitValue_Config_1600(10) = 980
        InitValue_Config_1600(11) = 1340
        InitValue_Config_1600(12) = 1620
        InitValue_Config_1600(13) = 1920
        InitValue_Config_1600(14) = 2000
        InitValue_Config_1600(15) = 0
        InitValue_Config_1600(16) = 0
        InitValue_Config_1600(17) = 200
        InitValue_Config_1600(18) = 400
        InitValue_Config_1600(19) = 600
        InitValue_Config_1600(20) = 800
        InitValue_Config_1600(21) = 1000
        InitValue_Config_1600(22) = 1000
        InitValue_Config_1600(23) = 0
        InitValue_Config_1600(24) = 3
        InitValue_Config_1600(25) = 1
        InitValue_Config_1600(26) = 0
        InitValue_Config_1600(27) = 0
        InitValue_Config_1600(28) = 0
        InitValue_Config_1600(29) = 20
        InitValue_Config_1600(30) = 0
        InitValue_Config_1600(31) = 200
        InitValue_Config_1600(32) = 400
        InitValue_Config_1600(33) = 800
        InitValue_Config_1600(34) = 1000
        InitValue_Config_1600(35) = 1200
        InitValue_Config_1600(36) = 1600
        InitValue_Config_1600(37) = 2000
        InitValue_Config_1600(38) = 0
        InitValue_Config_1600(39) = 10
        InitValue_Config_1600(40) = 20
        InitValue_Config_1600(41) = 40
        InitValue_Config_1600(42) = 50
        InitValue_Config_1600(43) = 60
        InitValue_Config_1600(44) = 80
        InitValue_Config_1600(45) = 100
        InitValue_Config_1600(46) = 80
        InitValue_Config_1600(47) = 25
        InitValue_Config_1600(48) = 0
        InitValue_Config_1600(49) = 1000
        InitValue_Config_1600(50) = 4
        InitValue_Config_1600(51) = 9
        InitValue_Config_1600(52) = 1
        InitValue_Config_1600(53) = 98
        InitValue_Config_1600(54) = 98
        InitValue_Config_1600(55) = 95
        InitValue_Config_1600(56) = 95
        InitValue_Config_1600(57) = 0
        InitValue_Config_1600(58) = 200
        InitValue_Config_1600(59) = 400
        InitValue_Config_1600(60) = 800
        InitValue_Config_1600(61) = 1000
        InitValue_Config_1600(62) = 1200
        InitValue_Config_1600(63) = 1600
        InitValue_Config_1600(64) = 2000
        InitValue_Config_1600(65) = 0
        InitValue_Config_1600(66) = 10
        InitValue_Config_1600(67) = 20
        InitValue_Config_1600(68) = 40
        InitValue_Config_1600(69) = 50
        InitValue_Config_1600(70) = 60
        InitValue_Config_1600(71) = 80
        InitValue_Config_1600(72) = 100
        ' The same value fills ten consecutive slots here, 73 to 82, and again at 106 to 115.
        InitValue_Config_1600(73) = 8224
        InitValue_Config_1600(74) = 8224
        InitValue_Config_1600(75) = 8224
        InitValue_Config_1600(76) = 8224
        InitValue_Config_1600(77) = 8224
        InitValue_Config_1600(78) = 8224
        InitValue_Config_1600(79) = 8224
        InitValue_Config_1600(80) = 8224
        InitValue_Config_1600(81) = 8224
        InitValue_Config_1600(82) = 8224
        InitValue_Config_1600(83) = 0
        InitValue_Config_1600(84) = 3
        InitValue_Config_1600(85) = 1
        InitValue_Config_1600(86) = 98
        InitValue_Config_1600(87) = 98
        InitValue_Config_1600(88) = 95
        InitValue_Config_1600(89) = 95
        InitValue_Config_1600(90) = 190
        InitValue_Config_1600(91) = 320
        InitValue_Config_1600(92) = 560
        InitValue_Config_1600(93) = 770
        InitValue_Config_1600(94) = 1060
        InitValue_Config_1600(95) = 2170
        InitValue_Config_1600(96) = 3270
        InitValue_Config_1600(97) = 5080
        InitValue_Config_1600(98) = 140
        InitValue_Config_1600(99) = 120
        InitValue_Config_1600(100) = 100
        InitValue_Config_1600(101) = 90
        InitValue_Config_1600(102) = 80
        InitValue_Config_1600(103) = 60
        InitValue_Config_1600(104) = 50
        InitValue_Config_1600(105) = 40
        InitValue_Config_1600(106) = 8224
        InitValue_Config_1600(107) = 8224
        InitValue_Config_1600(108) = 8224
        InitValue_Config_1600(109) = 8224
        InitValue_Config_1600(110) = 8224
        InitValue_Config_1600(111) = 8224
        InitValue_Config_1600(112) = 8224
        InitValue_Config_1600(113) = 8224
        InitValue_Config_1600(114) = 8224
        InitValue_Config_1600(115) = 8224
        ' Index 116 is the last slot the declared bound allows. A write to 117 would throw
        ' IndexOutOfRangeException at run time rather than grow the array. It would also require
        ' raising both the bound and the count of 117 passed to BigConfig.
        InitValue_Config_1600(116) = 40

        ' port_1800
        InitValue_Config_1800(0) = 9
        ' From index 3 on, the slots fall into six groups of three, and each group ends with 20,
        ' through index 20, the last slot of this 21-word block.
        InitValue_Config_1800(1) = 0
        InitValue_Config_1800(2) = 20
        InitValue_Config_1800(3) = 22
        InitValue_Config_1800(4) = 0
        InitValue_Config_1800(5) = 20
        InitValue_Config_1800(6) = 0
        InitValue_Config_1800(7) = 0
        InitValue_Config_1800(8) = 20
        InitValue_Config_1800(9) = 0
        InitValue_Config_1800(10) = 0
        InitValue_Config_1800(11) = 20
        InitValue_Config_1800(12) = 0
        InitValue_Config_1800(13) = 0
        InitValue_Config_1800(14) = 20
        InitValue_Config_1800(15) = 0
        InitValue_Config_1800(16) = 0
        InitValue_Config_1800(17) = 20
        InitValue_Config_1800(18) = 0
        InitValue_Config_1800(19) = 0
        InitValue_Config_1800(20) = 20

        'port_1900
        InitValue_Config_1900(0) = 12
        InitValue_Config_1900(1) = 13
        InitValue_Config_1900(2) = 14
        InitValue_Config_1900(3) = 15
        InitValue_Config_1900(4) = 20

        'port_2000
        InitValue_Config_2000(0) = 0
        InitValue_Config_2000(1) = 1
        InitValue_Config_2000(2) = 1
        ' This literal equals the initializer of ContrPassword in Define_4020T, but the two are
        ' separate constants, so changing one does not change the other.
        InitValue_Config_2000(3) = 318
        InitValue_Config_2000(4) = 0
        InitValue_Config_2000(5) = 10
        InitValue_Config_2000(6) = 0

        'port_2100
        InitValue_Config_2100(0) = 0
        InitValue_Config_2100(1) = 0
        InitValue_Config_2100(2) = 1
        InitValue_Config_2100(3) = 0
        InitValue_Config_2100(4) = 0
        InitValue_Config_2100(5) = 0
        InitValue_Config_2100(6) = 30
        InitValue_Config_2100(7) = 250
        InitValue_Config_2100(8) = 0
        InitValue_Config_2100(9) = 0
        InitValue_Config_2100(10) = 17
        InitValue_Config_2100(11) = 10
        InitValue_Config_2100(12) = 24
        InitValue_Config_2100(13) = 0

        'port_2200
        InitValue_Config_2200(0) = 58
        InitValue_Config_2200(1) = 0
        InitValue_Config_2200(2) = 31
        InitValue_Config_2200(3) = 32
        InitValue_Config_2200(4) = 0
        InitValue_Config_2200(5) = 0
        InitValue_Config_2200(6) = 0
        InitValue_Config_2200(7) = 0
        InitValue_Config_2200(8) = 0
        InitValue_Config_2200(9) = 1
        InitValue_Config_2200(10) = 0
        InitValue_Config_2200(11) = 0
        InitValue_Config_2200(12) = 0
        InitValue_Config_2200(13) = 30
        InitValue_Config_2200(14) = 580
        InitValue_Config_2200(15) = 450
        InitValue_Config_2200(16) = 720
        InitValue_Config_2200(17) = 15
        InitValue_Config_2200(18) = 30
        InitValue_Config_2200(19) = 28
        InitValue_Config_2200(20) = 22

        'port_2300
        InitValue_Config_2300(0) = 50 * 10
        ' 50 * 10 is a constant expression folded to 500 at compile time, which fits UInt16.
        InitValue_Config_2300(1) = 0
        InitValue_Config_2300(2) = 3
        InitValue_Config_2300(3) = 0
        InitValue_Config_2300(4) = 30
        InitValue_Config_2300(5) = 30

        ' Each call passes the filled array, the matching Mod_Enum_4020T address, a count equal to
        ' that array's length and the block's name as a string. For example, 6 here comes from
        ' InitValue_Config_1000(5), and 117 for the 1600 block comes from bound 116 plus one.
        BigConfig_1000 = New BigConfig(InitValue_Config_1000, Mod_Enum_4020T.Addr_Config_1000, 6, "Config_1000")
        BigConfig_1100 = New BigConfig(InitValue_Config_1100, Mod_Enum_4020T.Addr_Config_1100, 13, "Config_1100")
        BigConfig_1200 = New BigConfig(InitValue_Config_1200, Mod_Enum_4020T.Addr_Config_1200, 13, "Config_1200")
        BigConfig_1300 = New BigConfig(InitValue_Config_1300, Mod_Enum_4020T.Addr_Config_1300, 14, "Config_1300")
        BigConfig_1400 = New BigConfig(InitValue_Config_1400, Mod_Enum_4020T.Addr_Config_1400, 11, "Config_1400")
        BigConfig_1500 = New BigConfig(InitValue_Config_1500, Mod_Enum_4020T.Addr_Config_1500, 6, "Config_1500")
        ' This is the only count above 21. It must track the 1600 array's bound if slots are added
        ' or removed there.
        BigConfig_1600 = New BigConfig(InitValue_Config_1600, Mod_Enum_4020T.Addr_Config_1600, 117, "Config_1600")
        BigConfig_1800 = New BigConfig(InitValue_Config_1800, Mod_Enum_4020T.Addr_Config_1800, 21, "Config_1800")
        BigConfig_1900 = New BigConfig(InitValue_Config_1900, Mod_Enum_4020T.Addr_Config_1900, 5, "Config_1900")
        BigConfig_2000 = New BigConfig(InitValue_Config_2000, Mod_Enum_4020T.Addr_Config_2000, 7, "Config_2000")
        BigConfig_2100 = New BigConfig(InitValue_Config_2100, Mod_Enum_4020T.Addr_Config_2100, 14, "Config_2100")
        BigConfig_2200 = New BigConfig(InitValue_Config_2200, Mod_Enum_4020T.Addr_Config_2200, 21, "Config_2200")
        ' After this line all thirteen BigConfig_ fields declared in Define_4020T are assigned. No
        ' array or call exists for a 1700 block, matching the absence of a BigConfig_1700 field.
        BigConfig_2300 = New BigConfig(InitValue_Config_2300, Mod_Enum_4020T.Addr_Config_2300, 6, "Config_2300")
    End Sub
End Module
