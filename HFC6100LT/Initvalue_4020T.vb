''' <summary>
''' Fills a fixed table of 322 unsigned 16-bit default values, then wraps it in a BigConfig object
''' stored in Define_4020T.BigConfig_1000. The object is built together with the address constant
''' Mod_Enum_4020T.Addr_Config_1000, the length 322 and the label "Config_1000". The table is a
''' public module-level array, so any code in the program can read it. SetInitvalue writes every
''' index from 0 to 321 with a literal and only then builds the BigConfig, so the object is
''' constructed from a fully populated array. Most of the table is laid out as repeated fixed-size
''' blocks, which are described where each block starts.
''' </summary>
Module Initvalue_4020T
    ''' <summary>
    ''' The upper bound of 321 gives 322 elements, indices 0 through 321, which matches the length
    ''' 322 passed to BigConfig. Every element is 0 until SetInitvalue runs. If entries are added,
    ''' this bound and that length must be changed together.
    ''' </summary>
    Public InitValue_Config_1000(321) As UShort
    ''' <summary>
    ''' Each call assigns all 322 entries again, overwriting anything written into the array since
    ''' the last call, and then replaces Define_4020T.BigConfig_1000 with a newly constructed
    ''' object. The assignments are independent of each other; the only order that matters is that
    ''' all of them come before the construction at the end.
    ''' </summary>
    Public Sub SetInitvalue()
        'set 设置参数
        InitValue_Config_1000(0) = 330
        ' Indices 0 to 2 are single values outside the repeating layout. From index 3, a 36-entry
        ' block starts and repeats five times: 3–38, 39–74, 75–110, 111–146 and 147–182.
        InitValue_Config_1000(1) = 80
        InitValue_Config_1000(2) = 10
        ' Start of the first block. Within every block, offset 0 is 10, offset 1 is 0, offset 2 is
        ' 95, offset 3 is the block's ordinal and offset 4 is 0. The ordinal is 1 here and 2, 3,
        ' 4, 5 in the later blocks; for example, the second block's ordinal sits at 39 + 3 = 42.
        InitValue_Config_1000(3) = 10
        InitValue_Config_1000(4) = 0
        InitValue_Config_1000(5) = 95
        InitValue_Config_1000(6) = 1
        InitValue_Config_1000(7) = 0
        ' Offsets 5 to 27 of each block, here indices 8 to 30, hold the same 23-value sequence in
        ' all five blocks. It rises from 21 to 300, falls back to 20, then climbs from 60 to 100
        ' and holds at 100 for four entries.
        InitValue_Config_1000(8) = 21
        InitValue_Config_1000(9) = 28
        InitValue_Config_1000(10) = 39
        InitValue_Config_1000(11) = 56
        InitValue_Config_1000(12) = 116
        InitValue_Config_1000(13) = 258
        InitValue_Config_1000(14) = 300
        InitValue_Config_1000(15) = 140
        InitValue_Config_1000(16) = 110
        InitValue_Config_1000(17) = 100
        InitValue_Config_1000(18) = 90
        InitValue_Config_1000(19) = 80
        InitValue_Config_1000(20) = 60
        InitValue_Config_1000(21) = 40
        InitValue_Config_1000(22) = 20
        InitValue_Config_1000(23) = 60
        InitValue_Config_1000(24) = 70
        InitValue_Config_1000(25) = 80
        InitValue_Config_1000(26) = 90
        InitValue_Config_1000(27) = 100
        InitValue_Config_1000(28) = 100
        InitValue_Config_1000(29) = 100
        InitValue_Config_1000(30) = 100
        ' The last eight entries of a block (offsets 28 to 35) differ between blocks. The first
        ' block uses 0, 1, 2, 3, 4, 4, 4, 4, while blocks two to five all use 0, 1, 2, 2, 2, 2, 2,
        ' 2.
        InitValue_Config_1000(31) = 0
        InitValue_Config_1000(32) = 1
        InitValue_Config_1000(33) = 2
        InitValue_Config_1000(34) = 3
        InitValue_Config_1000(35) = 4
        InitValue_Config_1000(36) = 4
        InitValue_Config_1000(37) = 4
        InitValue_Config_1000(38) = 4
        ' Second block, identical to the first except for its ordinal 2 at index 42 and its tail
        ' at indices 67–74.
        InitValue_Config_1000(39) = 10
        InitValue_Config_1000(40) = 0
        InitValue_Config_1000(41) = 95
        InitValue_Config_1000(42) = 2
        InitValue_Config_1000(43) = 0
        InitValue_Config_1000(44) = 21
        InitValue_Config_1000(45) = 28
        InitValue_Config_1000(46) = 39
        InitValue_Config_1000(47) = 56
        InitValue_Config_1000(48) = 116
        InitValue_Config_1000(49) = 258
        InitValue_Config_1000(50) = 300
        InitValue_Config_1000(51) = 140
        InitValue_Config_1000(52) = 110
        InitValue_Config_1000(53) = 100
        InitValue_Config_1000(54) = 90
        InitValue_Config_1000(55) = 80
        InitValue_Config_1000(56) = 60
        InitValue_Config_1000(57) = 40
        InitValue_Config_1000(58) = 20
        InitValue_Config_1000(59) = 60
        InitValue_Config_1000(60) = 70
        InitValue_Config_1000(61) = 80
        InitValue_Config_1000(62) = 90
        InitValue_Config_1000(63) = 100
        InitValue_Config_1000(64) = 100
        InitValue_Config_1000(65) = 100
        InitValue_Config_1000(66) = 100
        InitValue_Config_1000(67) = 0
        InitValue_Config_1000(68) = 1
        InitValue_Config_1000(69) = 2
        InitValue_Config_1000(70) = 2
        InitValue_Config_1000(71) = 2
        InitValue_Config_1000(72) = 2
        InitValue_Config_1000(73) = 2
        InitValue_Config_1000(74) = 2
        ' Third block, starting at 75, with ordinal 3 at index 78 and the same tail as the second
        ' block.
        InitValue_Config_1000(75) = 10
        InitValue_Config_1000(76) = 0
        InitValue_Config_1000(77) = 95
        InitValue_Config_1000(78) = 3
        InitValue_Config_1000(79) = 0
        InitValue_Config_1000(80) = 21
        InitValue_Config_1000(81) = 28
        InitValue_Config_1000(82) = 39
        InitValue_Config_1000(83) = 56
        InitValue_Config_1000(84) = 116
        InitValue_Config_1000(85) = 258
        InitValue_Config_1000(86) = 300
        InitValue_Config_1000(87) = 140
        InitValue_Config_1000(88) = 110
        InitValue_Config_1000(89) = 100
        InitValue_Config_1000(90) = 90
        InitValue_Config_1000(91) = 80
        InitValue_Config_1000(92) = 60
        InitValue_Config_1000(93) = 40
        InitValue_Config_1000(94) = 20
        InitValue_Config_1000(95) = 60
        InitValue_Config_1000(96) = 70
        InitValue_Config_1000(97) = 80
        InitValue_Config_1000(98) = 90
        InitValue_Config_1000(99) = 100
        InitValue_Config_1000(100) = 100
        InitValue_Config_1000(101) = 100
        InitValue_Config_1000(102) = 100
        InitValue_Config_1000(103) = 0
        InitValue_Config_1000(104) = 1
        InitValue_Config_1000(105) = 2
        InitValue_Config_1000(106) = 2
        InitValue_Config_1000(107) = 2
        InitValue_Config_1000(108) = 2
        InitValue_Config_1000(109) = 2
        InitValue_Config_1000(110) = 2
        ' Fourth block, starting at 111, with ordinal 4 at index 114.
        InitValue_Config_1000(111) = 10
        InitValue_Config_1000(112) = 0
        InitValue_Config_1000(113) = 95
        InitValue_Config_1000(114) = 4
        InitValue_Config_1000(115) = 0
        InitValue_Config_1000(116) = 21
        InitValue_Config_1000(117) = 28
        InitValue_Config_1000(118) = 39
        InitValue_Config_1000(119) = 56
        InitValue_Config_1000(120) = 116
        InitValue_Config_1000(121) = 258
        InitValue_Config_1000(122) = 300
        InitValue_Config_1000(123) = 140
        InitValue_Config_1000(124) = 110
        InitValue_Config_1000(125) = 100
        InitValue_Config_1000(126) = 90
        InitValue_Config_1000(127) = 80
        InitValue_Config_1000(128) = 60
        InitValue_Config_1000(129) = 40
        InitValue_Config_1000(130) = 20
        InitValue_Config_1000(131) = 60
        InitValue_Config_1000(132) = 70
        InitValue_Config_1000(133) = 80
        InitValue_Config_1000(134) = 90
        InitValue_Config_1000(135) = 100
        InitValue_Config_1000(136) = 100
        InitValue_Config_1000(137) = 100
        InitValue_Config_1000(138) = 100
        InitValue_Config_1000(139) = 0
        InitValue_Config_1000(140) = 1
        InitValue_Config_1000(141) = 2
        InitValue_Config_1000(142) = 2
        InitValue_Config_1000(143) = 2
        InitValue_Config_1000(144) = 2
        InitValue_Config_1000(145) = 2
        InitValue_Config_1000(146) = 2
        ' Fifth and final block, starting at 147, with ordinal 5 at index 150; it ends at index
        ' 182.
        InitValue_Config_1000(147) = 10
        InitValue_Config_1000(148) = 0
        InitValue_Config_1000(149) = 95
        InitValue_Config_1000(150) = 5
        InitValue_Config_1000(151) = 0
        InitValue_Config_1000(152) = 21
        InitValue_Config_1000(153) = 28
        InitValue_Config_1000(154) = 39
        InitValue_Config_1000(155) = 56
        InitValue_Config_1000(156) = 116
        InitValue_Config_1000(157) = 258
        InitValue_Config_1000(158) = 300
        InitValue_Config_1000(159) = 140
        InitValue_Config_1000(160) = 110
        InitValue_Config_1000(161) = 100
        InitValue_Config_1000(162) = 90
        InitValue_Config_1000(163) = 80
        InitValue_Config_1000(164) = 60
        InitValue_Config_1000(165) = 40
        InitValue_Config_1000(166) = 20
        InitValue_Config_1000(167) = 60
        InitValue_Config_1000(168) = 70
        InitValue_Config_1000(169) = 80
        InitValue_Config_1000(170) = 90
        InitValue_Config_1000(171) = 100
        InitValue_Config_1000(172) = 100
        InitValue_Config_1000(173) = 100
        InitValue_Config_1000(174) = 100
        InitValue_Config_1000(175) = 0
        InitValue_Config_1000(176) = 1
        InitValue_Config_1000(177) = 2
        InitValue_Config_1000(178) = 2
        InitValue_Config_1000(179) = 2
        InitValue_Config_1000(180) = 2
        InitValue_Config_1000(181) = 2
        InitValue_Config_1000(182) = 2
        ' From index 183 the layout changes to twelve pairs running through index 206, each a
        ' value followed by 0. The values run 1, 1, 1, 1, 2, 2, 3, 3, 4, 4, 5, 5, so the last pair
        ' is (5, 0) at 205–206.
        InitValue_Config_1000(183) = 1
        InitValue_Config_1000(184) = 0
        InitValue_Config_1000(185) = 1
        InitValue_Config_1000(186) = 0
        InitValue_Config_1000(187) = 1
        InitValue_Config_1000(188) = 0
        InitValue_Config_1000(189) = 1
        InitValue_Config_1000(190) = 0
        InitValue_Config_1000(191) = 2
        InitValue_Config_1000(192) = 0
        InitValue_Config_1000(193) = 2
        InitValue_Config_1000(194) = 0
        InitValue_Config_1000(195) = 3
        InitValue_Config_1000(196) = 0
        InitValue_Config_1000(197) = 3
        InitValue_Config_1000(198) = 0
        InitValue_Config_1000(199) = 4
        InitValue_Config_1000(200) = 0
        InitValue_Config_1000(201) = 4
        InitValue_Config_1000(202) = 0
        InitValue_Config_1000(203) = 5
        InitValue_Config_1000(204) = 0
        InitValue_Config_1000(205) = 5
        InitValue_Config_1000(206) = 0
        ' Indices 207 to 211 are five entries of 1, separating the pair section from the triple
        ' section that follows.
        InitValue_Config_1000(207) = 1
        InitValue_Config_1000(208) = 1
        InitValue_Config_1000(209) = 1
        InitValue_Config_1000(210) = 1
        InitValue_Config_1000(211) = 1
        ' Eighteen triples of the form (value, 0, 20) follow, ending at index 265. Triple k,
        ' counting from 0, starts at 212 + 3k with value 5 + k, so k = 11 gives 16 at index 245.
        ' The last six triples, from index 248, use 0 as the value instead.
        InitValue_Config_1000(212) = 5
        InitValue_Config_1000(213) = 0
        InitValue_Config_1000(214) = 20
        InitValue_Config_1000(215) = 6
        InitValue_Config_1000(216) = 0
        InitValue_Config_1000(217) = 20
        InitValue_Config_1000(218) = 7
        InitValue_Config_1000(219) = 0
        InitValue_Config_1000(220) = 20
        InitValue_Config_1000(221) = 8
        InitValue_Config_1000(222) = 0
        InitValue_Config_1000(223) = 20
        InitValue_Config_1000(224) = 9
        InitValue_Config_1000(225) = 0
        InitValue_Config_1000(226) = 20
        InitValue_Config_1000(227) = 10
        InitValue_Config_1000(228) = 0
        InitValue_Config_1000(229) = 20
        InitValue_Config_1000(230) = 11
        InitValue_Config_1000(231) = 0
        InitValue_Config_1000(232) = 20
        InitValue_Config_1000(233) = 12
        InitValue_Config_1000(234) = 0
        InitValue_Config_1000(235) = 20
        InitValue_Config_1000(236) = 13
        InitValue_Config_1000(237) = 0
        InitValue_Config_1000(238) = 20
        InitValue_Config_1000(239) = 14
        InitValue_Config_1000(240) = 0
        InitValue_Config_1000(241) = 20
        InitValue_Config_1000(242) = 15
        InitValue_Config_1000(243) = 0
        InitValue_Config_1000(244) = 20
        InitValue_Config_1000(245) = 16
        InitValue_Config_1000(246) = 0
        InitValue_Config_1000(247) = 20
        InitValue_Config_1000(248) = 0
        InitValue_Config_1000(249) = 0
        InitValue_Config_1000(250) = 20
        InitValue_Config_1000(251) = 0
        InitValue_Config_1000(252) = 0
        InitValue_Config_1000(253) = 20
        InitValue_Config_1000(254) = 0
        InitValue_Config_1000(255) = 0
        InitValue_Config_1000(256) = 20
        InitValue_Config_1000(257) = 0
        InitValue_Config_1000(258) = 0
        InitValue_Config_1000(259) = 20
        InitValue_Config_1000(260) = 0
        InitValue_Config_1000(261) = 0
        InitValue_Config_1000(262) = 20
        InitValue_Config_1000(263) = 0
        InitValue_Config_1000(264) = 0
        InitValue_Config_1000(265) = 20
        ' Indices 266 to 268 are 1 and index 269 is 318. Index 269 is written before index 268,
        ' but each statement targets a distinct element, so the order has no effect on the result.
        InitValue_Config_1000(266) = 1
        InitValue_Config_1000(267) = 1
        InitValue_Config_1000(269) = 318
        InitValue_Config_1000(268) = 1
        ' Four five-entry groups fill indices 270 to 289, each of the form (n, 0, 40, 100, 90)
        ' with n going from 1 to 4. Group n starts at 270 + 5(n − 1), so the fourth group starts
        ' at 285.
        InitValue_Config_1000(270) = 1
        InitValue_Config_1000(271) = 0
        InitValue_Config_1000(272) = 40
        InitValue_Config_1000(273) = 100
        InitValue_Config_1000(274) = 90
        InitValue_Config_1000(275) = 2
        InitValue_Config_1000(276) = 0
        InitValue_Config_1000(277) = 40
        InitValue_Config_1000(278) = 100
        InitValue_Config_1000(279) = 90
        InitValue_Config_1000(280) = 3
        InitValue_Config_1000(281) = 0
        InitValue_Config_1000(282) = 40
        InitValue_Config_1000(283) = 100
        InitValue_Config_1000(284) = 90
        InitValue_Config_1000(285) = 4
        InitValue_Config_1000(286) = 0
        InitValue_Config_1000(287) = 40
        InitValue_Config_1000(288) = 100
        InitValue_Config_1000(289) = 90
        ' Indices 290 to 306 hold single values of 0 or 5 with no repeating stride. The value is 5
        ' at 291–295 and at 300–301, and 0 everywhere else in this range.
        InitValue_Config_1000(290) = 0
        InitValue_Config_1000(291) = 5
        InitValue_Config_1000(292) = 5
        InitValue_Config_1000(293) = 5
        InitValue_Config_1000(294) = 5
        InitValue_Config_1000(295) = 5
        InitValue_Config_1000(296) = 0
        InitValue_Config_1000(297) = 0
        InitValue_Config_1000(298) = 0
        InitValue_Config_1000(299) = 0
        InitValue_Config_1000(300) = 5
        InitValue_Config_1000(301) = 5
        InitValue_Config_1000(302) = 0
        InitValue_Config_1000(303) = 0
        InitValue_Config_1000(304) = 0
        InitValue_Config_1000(305) = 0
        InitValue_Config_1000(306) = 0
        ' The table ends with five triples of (5, 0, 40), starting at 307, 310, 313, 316 and 319.
        InitValue_Config_1000(307) = 5
        InitValue_Config_1000(308) = 0
        InitValue_Config_1000(309) = 40
        InitValue_Config_1000(310) = 5
        InitValue_Config_1000(311) = 0
        InitValue_Config_1000(312) = 40
        InitValue_Config_1000(313) = 5
        InitValue_Config_1000(314) = 0
        InitValue_Config_1000(315) = 40
        InitValue_Config_1000(316) = 5
        InitValue_Config_1000(317) = 0
        InitValue_Config_1000(318) = 40
        InitValue_Config_1000(319) = 5
        InitValue_Config_1000(320) = 0
        ' Index 321 is the last valid slot. Right after it, the BigConfig is constructed with a
        ' length of 322, which counts indices 0 to 321.
        InitValue_Config_1000(321) = 40

        'define 定义变量
        Define_4020T.BigConfig_1000 = New BigConfig(InitValue_Config_1000, Mod_Enum_4020T.Addr_Config_1000, 322, "Config_1000")

    End Sub

End Module
