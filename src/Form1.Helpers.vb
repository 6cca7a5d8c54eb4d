' Shared helpers for the form: a table-driven converter that turns characters into capitalised
' pinyin syllables, two percent-encoders, a loop that closes matching popup dialogs, an HTML mail
' sender, and a console dump of a font family name. The helpers share no state and need no call
' order; each works only on its arguments and returns or acts at once. Option Compare Text makes
' the string equality tests in this file ignore case, which includes the empty-input test in
' UTF8EncodeURI. The dialog-closing loop never returns, so it has to run on a thread of its own.
Option Compare Text
Imports System.Net.Mail
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Partial Public Class Form1
    Inherits Form

    Public d As Integer

    ''' <summary>
    ''' Converts each character in the matched range to a pinyin syllable and copies every other
    ''' character unchanged. Each matched character is turned into a signed two-byte code in the
    ''' system default encoding. A short list of fixed codes is checked first, and anything else
    ''' goes to a range search over NumStr, whose index picks the syllable in ChArray. The syllables
    ''' are joined with no separator and keep their leading capital, so two matched characters give
    ''' a result such as "AiAn". Being Shared, it can be called without a form instance.
    ''' </summary>
    Public Shared Function Pinyin(ByVal Chstr As String) As String
        ' Each entry marks the lowest code that belongs to the syllable at the same index in
        ' ChArray. The entries must stay in ascending order, because the backward scan below takes
        ' the first entry that does not exceed the code. Both arrays run from 0 To 395.
        Dim NumStr() As Integer = New Integer(395) {}
        NumStr(0) = -20319
        NumStr(1) = -20317
        NumStr(2) = -20304
        NumStr(3) = -20295
        NumStr(4) = -20292
        NumStr(5) = -20283
        NumStr(6) = -20265
        NumStr(7) = -20257
        NumStr(8) = -20242
        NumStr(9) = -20230
        NumStr(10) = -20051
        NumStr(11) = -20036
        NumStr(12) = -20032
        NumStr(13) = -20026
        NumStr(14) = -20002
        NumStr(15) = -19990
        NumStr(16) = -19986
        NumStr(17) = -19982
        NumStr(18) = -19976
        NumStr(19) = -19805
        NumStr(20) = -19784
        NumStr(21) = -19775
        NumStr(22) = -19774
        NumStr(23) = -19763
        NumStr(24) = -19756
        NumStr(25) = -19751
        NumStr(26) = -19746
        NumStr(27) = -19741
        NumStr(28) = -19739
        NumStr(29) = -19728
        NumStr(30) = -19725
        NumStr(31) = -19715
        NumStr(32) = -19540
        NumStr(33) = -19531
        NumStr(34) = -19525
        NumStr(35) = -19515
        NumStr(36) = -19500
        NumStr(37) = -19484
        NumStr(38) = -19479
        NumStr(39) = -19467
        NumStr(40) = -19289
        NumStr(41) = -19288
        NumStr(42) = -19281
        NumStr(43) = -19275
        NumStr(44) = -19270
        NumStr(45) = -19263
        NumStr(46) = -19261
        NumStr(47) = -19249
        NumStr(48) = -19243
        NumStr(49) = -19242
        NumStr(50) = -19238
        NumStr(51) = -19235
        NumStr(52) = -19227
        NumStr(53) = -19224
        NumStr(54) = -19218
        NumStr(55) = -19212
        NumStr(56) = -19038
        NumStr(57) = -19023
        NumStr(58) = -19018
        NumStr(59) = -19006
        NumStr(60) = -19003
        NumStr(61) = -18996
        NumStr(62) = -18977
        NumStr(63) = -18961
        NumStr(64) = -18952
        NumStr(65) = -18783
        NumStr(66) = -18774
        NumStr(67) = -18773
        NumStr(68) = -18763
        NumStr(69) = -18756
        NumStr(70) = -18741
        NumStr(71) = -18735
        NumStr(72) = -18731
        NumStr(73) = -18722
        NumStr(74) = -18710
        NumStr(75) = -18697
        NumStr(76) = -18696
        NumStr(77) = -18526
        NumStr(78) = -18518
        NumStr(79) = -18501
        NumStr(80) = -18490
        NumStr(81) = -18478
        NumStr(82) = -18463
        NumStr(83) = -18448
        NumStr(84) = -18447
        NumStr(85) = -18446
        NumStr(86) = -18239
        NumStr(87) = -18237
        NumStr(88) = -18231
        NumStr(89) = -18220
        NumStr(90) = -18211
        NumStr(91) = -18201
        NumStr(92) = -18184
        NumStr(93) = -18183
        NumStr(94) = -18181
        NumStr(95) = -18012
        NumStr(96) = -17997
        NumStr(97) = -17988
        NumStr(98) = -17970
        NumStr(99) = -17964
        NumStr(100) = -17961
        NumStr(101) = -17950
        NumStr(102) = -17947
        NumStr(103) = -17931
        NumStr(104) = -17928
        NumStr(105) = -17922
        NumStr(106) = -17759
        NumStr(107) = -17752
        NumStr(108) = -17733
        NumStr(109) = -17730
        NumStr(110) = -17721
        NumStr(111) = -17703
        NumStr(112) = -17701
        NumStr(113) = -17697
        NumStr(114) = -17692
        NumStr(115) = -17683
        NumStr(116) = -17676
        NumStr(117) = -17496
        NumStr(118) = -17487
        NumStr(119) = -17482
        NumStr(120) = -17468
        NumStr(121) = -17454
        NumStr(122) = -17433
        NumStr(123) = -17427
        NumStr(124) = -17417
        NumStr(125) = -17202
        NumStr(126) = -17185
        NumStr(127) = -16983
        NumStr(128) = -16970
        NumStr(129) = -16942
        NumStr(130) = -16915
        NumStr(131) = -16733
        NumStr(132) = -16708
        NumStr(133) = -16706
        NumStr(134) = -16689
        NumStr(135) = -16664
        NumStr(136) = -16657
        NumStr(137) = -16647
        NumStr(138) = -16474
        NumStr(139) = -16470
        NumStr(140) = -16465
        NumStr(141) = -16459
        NumStr(142) = -16452
        NumStr(143) = -16448
        NumStr(144) = -16433
        NumStr(145) = -16429
        NumStr(146) = -16427
        NumStr(147) = -16423
        NumStr(148) = -16419
        NumStr(149) = -16412
        NumStr(150) = -16407
        NumStr(151) = -16403
        NumStr(152) = -16401
        NumStr(153) = -16393
        NumStr(154) = -16220
        NumStr(155) = -16216
        NumStr(156) = -16212
        NumStr(157) = -16205
        NumStr(158) = -16202
        NumStr(159) = -16187
        NumStr(160) = -16180
        NumStr(161) = -16171
        NumStr(162) = -16169
        NumStr(163) = -16158
        NumStr(164) = -16155
        NumStr(165) = -15959
        NumStr(166) = -15958
        NumStr(167) = -15944
        NumStr(168) = -15933
        NumStr(169) = -15920
        NumStr(170) = -15915
        NumStr(171) = -15903
        NumStr(172) = -15889
        NumStr(173) = -15878
        NumStr(174) = -15707
        NumStr(175) = -15701
        NumStr(176) = -15681
        NumStr(177) = -15667
        NumStr(178) = -15661
        NumStr(179) = -15659
        NumStr(180) = -15652
        NumStr(181) = -15640
        NumStr(182) = -15631
        NumStr(183) = -15625
        NumStr(184) = -15454
        NumStr(185) = -15448
        NumStr(186) = -15436
        NumStr(187) = -15435
        NumStr(188) = -15419
        NumStr(189) = -15416
        NumStr(190) = -15408
        NumStr(191) = -15394
        NumStr(192) = -15385
        NumStr(193) = -15377
        NumStr(194) = -15375
        NumStr(195) = -15369
        NumStr(196) = -15363
        NumStr(197) = -15362
        NumStr(198) = -15183
        NumStr(199) = -15180
        NumStr(200) = -15165
        NumStr(201) = -15158
        NumStr(202) = -15153
        NumStr(203) = -15150
        NumStr(204) = -15149
        NumStr(205) = -15144
        NumStr(206) = -15143
        NumStr(207) = -15141
        NumStr(208) = -15140
        NumStr(209) = -15139
        NumStr(210) = -15128
        NumStr(211) = -15121
        NumStr(212) = -15119
        NumStr(213) = -15117
        NumStr(214) = -15110
        NumStr(215) = -15109
        NumStr(216) = -14941
        NumStr(217) = -14937
        NumStr(218) = -14933
        NumStr(219) = -14930
        NumStr(220) = -14929
        NumStr(221) = -14928
        NumStr(222) = -14926
        NumStr(223) = -14922
        NumStr(224) = -14921
        NumStr(225) = -14914
        NumStr(226) = -14908
        NumStr(227) = -14902
        NumStr(228) = -14894
        NumStr(229) = -14889
        NumStr(230) = -14882
        NumStr(231) = -14873
        NumStr(232) = -14871
        NumStr(233) = -14857
        NumStr(234) = -14678
        NumStr(235) = -14674
        NumStr(236) = -14670
        NumStr(237) = -14668
        NumStr(238) = -14663
        NumStr(239) = -14654
        NumStr(240) = -14645
        NumStr(241) = -14630
        NumStr(242) = -14594
        NumStr(243) = -14429
        NumStr(244) = -14407
        NumStr(245) = -14399
        NumStr(246) = -14384
        NumStr(247) = -14379
        NumStr(248) = -14368
        NumStr(249) = -14355
        NumStr(250) = -14353
        NumStr(251) = -14345
        NumStr(252) = -14170
        NumStr(253) = -14159
        NumStr(254) = -14151
        NumStr(255) = -14149
        NumStr(256) = -14145
        NumStr(257) = -14140
        NumStr(258) = -14137
        NumStr(259) = -14135
        NumStr(260) = -14125
        NumStr(261) = -14123
        NumStr(262) = -14122
        NumStr(263) = -14112
        NumStr(264) = -14109
        NumStr(265) = -14099
        NumStr(266) = -14097
        NumStr(267) = -14094
        NumStr(268) = -14092
        NumStr(269) = -14090
        NumStr(270) = -14087
        NumStr(271) = -14083
        NumStr(272) = -13917
        NumStr(273) = -13914
        NumStr(274) = -13910
        NumStr(275) = -13907
        NumStr(276) = -13906
        NumStr(277) = -13905
        NumStr(278) = -13896
        NumStr(279) = -13894
        NumStr(280) = -13878
        NumStr(281) = -13870
        NumStr(282) = -13859
        NumStr(283) = -13847
        NumStr(284) = -13831
        NumStr(285) = -13658
        NumStr(286) = -13611
        NumStr(287) = -13601
        NumStr(288) = -13406
        NumStr(289) = -13404
        NumStr(290) = -13400
        NumStr(291) = -13398
        NumStr(292) = -13395
        NumStr(293) = -13391
        NumStr(294) = -13387
        NumStr(295) = -13383
        NumStr(296) = -13367
        NumStr(297) = -13359
        NumStr(298) = -13356
        NumStr(299) = -13343
        NumStr(300) = -13340
        NumStr(301) = -13329
        NumStr(302) = -13326
        NumStr(303) = -13318
        NumStr(304) = -13147
        NumStr(305) = -13138
        NumStr(306) = -13120
        NumStr(307) = -13107
        NumStr(308) = -13096
        NumStr(309) = -13095
        NumStr(310) = -13091
        NumStr(311) = -13076
        NumStr(312) = -13068
        NumStr(313) = -13063
        NumStr(314) = -13060
        NumStr(315) = -12888
        NumStr(316) = -12875
        NumStr(317) = -12871
        NumStr(318) = -12860
        NumStr(319) = -12858
        NumStr(320) = -12852
        NumStr(321) = -12849
        NumStr(322) = -12838
        NumStr(323) = -12831
        NumStr(324) = -12829
        NumStr(325) = -12812
        NumStr(326) = -12802
        NumStr(327) = -12607
        NumStr(328) = -12597
        NumStr(329) = -12594
        NumStr(330) = -12585
        NumStr(331) = -12556
        NumStr(332) = -12359
        NumStr(333) = -12346
        NumStr(334) = -12320
        NumStr(335) = -12300
        NumStr(336) = -12120
        NumStr(337) = -12099
        NumStr(338) = -12089
        NumStr(339) = -12074
        NumStr(340) = -12067
        NumStr(341) = -12058
        NumStr(342) = -12039
        NumStr(343) = -11867
        NumStr(344) = -11861
        NumStr(345) = -11847
        NumStr(346) = -11831
        NumStr(347) = -11798
        NumStr(348) = -11781
        NumStr(349) = -11604
        NumStr(350) = -11589
        NumStr(351) = -11536
        NumStr(352) = -11358
        NumStr(353) = -11340
        NumStr(354) = -11339
        NumStr(355) = -11324
        NumStr(356) = -11303
        NumStr(357) = -11097
        NumStr(358) = -11077
        NumStr(359) = -11067
        NumStr(360) = -11055
        NumStr(361) = -11052
        NumStr(362) = -11045
        NumStr(363) = -11041
        NumStr(364) = -11038
        NumStr(365) = -11024
        NumStr(366) = -11020
        NumStr(367) = -11019
        NumStr(368) = -11018
        NumStr(369) = -11014
        NumStr(370) = -10838
        NumStr(371) = -10832
        NumStr(372) = -10815
        NumStr(373) = -10800
        NumStr(374) = -10790
        NumStr(375) = -10780
        NumStr(376) = -10764
        NumStr(377) = -10587
        NumStr(378) = -10544
        NumStr(379) = -10533
        NumStr(380) = -10519
        NumStr(381) = -10331
        NumStr(382) = -10329
        NumStr(383) = -10328
        NumStr(384) = -10322
        NumStr(385) = -10315
        NumStr(386) = -10309
        NumStr(387) = -10307
        NumStr(388) = -10296
        NumStr(389) = -10281
        NumStr(390) = -10274
        NumStr(391) = -10270
        NumStr(392) = -10262
        NumStr(393) = -10260
        NumStr(394) = -10256
        NumStr(395) = -10254
        ' This array is index-aligned with NumStr. Adding, removing or reordering an entry in one
        ' array without the same change in the other shifts every syllable after that point.
        Dim ChArray() As String = New String(395) {}
        ChArray(0) = "A"
        ChArray(1) = "Ai"
        ChArray(2) = "An"
        ChArray(3) = "Ang"
        ChArray(4) = "Ao"
        ChArray(5) = "Ba"
        ChArray(6) = "Bai"
        ChArray(7) = "Ban"
        ChArray(8) = "Bang"
        ChArray(9) = "Bao"
        ChArray(10) = "Bei"
        ChArray(11) = "Ben"
        ChArray(12) = "Beng"
        ChArray(13) = "Bi"
        ChArray(14) = "Bian"
        ChArray(15) = "Biao"
        ChArray(16) = "Bie"
        ChArray(17) = "Bin"
        ChArray(18) = "Bing"
        ChArray(19) = "Bo"
        ChArray(20) = "Bu"
        ChArray(21) = "Ca"
        ChArray(22) = "Cai"
        ChArray(23) = "Can"
        ChArray(24) = "Cang"
        ChArray(25) = "Cao"
        ChArray(26) = "Ce"
        ChArray(27) = "Ceng"
        ChArray(28) = "Cha"
        ChArray(29) = "Chai"
        ChArray(30) = "Chan"
        ChArray(31) = "Chang"
        ChArray(32) = "Chao"
        ChArray(33) = "Che"
        ChArray(34) = "Chen"
        ChArray(35) = "Cheng"
        ChArray(36) = "Chi"
        ChArray(37) = "Chong"
        ChArray(38) = "Chou"
        ChArray(39) = "Chu"
        ChArray(40) = "Chuai"
        ChArray(41) = "Chuan"
        ChArray(42) = "Chuang"
        ChArray(43) = "Chui"
        ChArray(44) = "Chun"
        ChArray(45) = "Chuo"
        ChArray(46) = "Ci"
        ChArray(47) = "Cong"
        ChArray(48) = "Cou"
        ChArray(49) = "Cu"
        ChArray(50) = "Cuan"
        ChArray(51) = "Cui"
        ChArray(52) = "Cun"
        ChArray(53) = "Cuo"
        ChArray(54) = "Da"
        ChArray(55) = "Dai"
        ChArray(56) = "Dan"
        ChArray(57) = "Dang"
        ChArray(58) = "Dao"
        ChArray(59) = "De"
        ChArray(60) = "Deng"
        ChArray(61) = "Di"
        ChArray(62) = "Dian"
        ChArray(63) = "Diao"
        ChArray(64) = "Die"
        ChArray(65) = "Ding"
        ChArray(66) = "Diu"
        ChArray(67) = "Dong"
        ChArray(68) = "Dou"
        ChArray(69) = "Du"
        ChArray(70) = "Duan"
        ChArray(71) = "Dui"
        ChArray(72) = "Dun"
        ChArray(73) = "Duo"
        ChArray(74) = "E"
        ChArray(75) = "En"
        ChArray(76) = "Er"
        ChArray(77) = "Fa"
        ChArray(78) = "Fan"
        ChArray(79) = "Fang"
        ChArray(80) = "Fei"
        ChArray(81) = "Fen"
        ChArray(82) = "Feng"
        ChArray(83) = "Fo"
        ChArray(84) = "Fou"
        ChArray(85) = "Fu"
        ChArray(86) = "Ga"
        ChArray(87) = "Gai"
        ChArray(88) = "Gan"
        ChArray(89) = "Gang"
        ChArray(90) = "Gao"
        ChArray(91) = "Ge"
        ChArray(92) = "Gei"
        ChArray(93) = "Gen"
        ChArray(94) = "Geng"
        ChArray(95) = "Gong"
        ChArray(96) = "Gou"
        ChArray(97) = "Gu"
        ChArray(98) = "Gua"
        ChArray(99) = "Guai"
        ChArray(100) = "Guan"
        ChArray(101) = "Guang"
        ChArray(102) = "Gui"
        ChArray(103) = "Gun"
        ChArray(104) = "Guo"
        ChArray(105) = "Ha"
        ChArray(106) = "Hai"
        ChArray(107) = "Han"
        ChArray(108) = "Hang"
        ChArray(109) = "Hao"
        ChArray(110) = "He"
        ChArray(111) = "Hei"
        ChArray(112) = "Hen"
        ChArray(113) = "Heng"
        ChArray(114) = "Hong"
        ChArray(115) = "Hou"
        ChArray(116) = "Hu"
        ChArray(117) = "Hua"
        ChArray(118) = "Huai"
        ChArray(119) = "Huan"
        ChArray(120) = "Huang"
        ChArray(121) = "Hui"
        ChArray(122) = "Hun"
        ChArray(123) = "Huo"
        ChArray(124) = "Ji"
        ChArray(125) = "Jia"
        ChArray(126) = "Jian"
        ChArray(127) = "Jiang"
        ChArray(128) = "Jiao"
        ChArray(129) = "Jie"
        ChArray(130) = "Jin"
        ChArray(131) = "Jing"
        ChArray(132) = "Jiong"
        ChArray(133) = "Jiu"
        ChArray(134) = "Ju"
        ChArray(135) = "Juan"
        ChArray(136) = "Jue"
        ChArray(137) = "Jun"
        ChArray(138) = "Ka"
        ChArray(139) = "Kai"
        ChArray(140) = "Kan"
        ChArray(141) = "Kang"
        ChArray(142) = "Kao"
        ChArray(143) = "Ke"
        ChArray(144) = "Ken"
        ChArray(145) = "Keng"
        ChArray(146) = "Kong"
        ChArray(147) = "Kou"
        ChArray(148) = "Ku"
        ChArray(149) = "Kua"
        ChArray(150) = "Kuai"
        ChArray(151) = "Kuan"
        ChArray(152) = "Kuang"
        ChArray(153) = "Kui"
        ChArray(154) = "Kun"
        ChArray(155) = "Kuo"
        ChArray(156) = "La"
        ChArray(157) = "Lai"
        ChArray(158) = "Lan"
        ChArray(159) = "Lang"
        ChArray(160) = "Lao"
        ChArray(161) = "Le"
        ChArray(162) = "Lei"
        ChArray(163) = "Leng"
        ChArray(164) = "Li"
        ChArray(165) = "Lia"
        ChArray(166) = "Lian"
        ChArray(167) = "Liang"
        ChArray(168) = "Liao"
        ChArray(169) = "Lie"
        ChArray(170) = "Lin"
        ChArray(171) = "Ling"
        ChArray(172) = "Liu"
        ChArray(173) = "Long"
        ChArray(174) = "Lou"
        ChArray(175) = "Lu"
        ChArray(176) = "Lv"
        ChArray(177) = "Luan"
        ChArray(178) = "Lue"
        ChArray(179) = "Lun"
        ChArray(180) = "Luo"
        ChArray(181) = "Ma"
        ChArray(182) = "Mai"
        ChArray(183) = "Man"
        ChArray(184) = "Mang"
        ChArray(185) = "Mao"
        ChArray(186) = "Me"
        ChArray(187) = "Mei"
        ChArray(188) = "Men"
        ChArray(189) = "Meng"
        ChArray(190) = "Mi"
        ChArray(191) = "Mian"
        ChArray(192) = "Miao"
        ChArray(193) = "Mie"
        ChArray(194) = "Min"
        ChArray(195) = "Ming"
        ChArray(196) = "Miu"
        ChArray(197) = "Mo"
        ChArray(198) = "Mou"
        ChArray(199) = "Mu"
        ChArray(200) = "Na"
        ChArray(201) = "Nai"
        ChArray(202) = "Nan"
        ChArray(203) = "Nang"
        ChArray(204) = "Nao"
        ChArray(205) = "Ne"
        ChArray(206) = "Nei"
        ChArray(207) = "Nen"
        ChArray(208) = "Neng"
        ChArray(209) = "Ni"
        ChArray(210) = "Nian"
        ChArray(211) = "Niang"
        ChArray(212) = "Niao"
        ChArray(213) = "Nie"
        ChArray(214) = "Nin"
        ChArray(215) = "Ning"
        ChArray(216) = "Niu"
        ChArray(217) = "Nong"
        ChArray(218) = "Nu"
        ChArray(219) = "Nv"
        ChArray(220) = "Nuan"
        ChArray(221) = "Nue"
        ChArray(222) = "Nuo"
        ChArray(223) = "O"
        ChArray(224) = "Ou"
        ChArray(225) = "Pa"
        ChArray(226) = "Pai"
        ChArray(227) = "Pan"
        ChArray(228) = "Pang"
        ChArray(229) = "Pao"
        ChArray(230) = "Pei"
        ChArray(231) = "Pen"
        ChArray(232) = "Peng"
        ChArray(233) = "Pi"
        ChArray(234) = "Pian"
        ChArray(235) = "Piao"
        ChArray(236) = "Pie"
        ChArray(237) = "Pin"
        ChArray(238) = "Ping"
        ChArray(239) = "Po"
        ChArray(240) = "Pu"
        ChArray(241) = "Qi"
        ChArray(242) = "Qia"
        ChArray(243) = "Qian"
        ChArray(244) = "Qiang"
        ChArray(245) = "Qiao"
        ChArray(246) = "Qie"
        ChArray(247) = "Qin"
        ChArray(248) = "Qing"
        ChArray(249) = "Qiong"
        ChArray(250) = "Qiu"
        ChArray(251) = "Qu"
        ChArray(252) = "Quan"
        ChArray(253) = "Que"
        ChArray(254) = "Qun"
        ChArray(255) = "Ran"
        ChArray(256) = "Rang"
        ChArray(257) = "Rao"
        ChArray(258) = "Re"
        ChArray(259) = "Ren"
        ChArray(260) = "Reng"
        ChArray(261) = "Ri"
        ChArray(262) = "Rong"
        ChArray(263) = "Rou"
        ChArray(264) = "Ru"
        ChArray(265) = "Ruan"
        ChArray(266) = "Rui"
        ChArray(267) = "Run"
        ChArray(268) = "Ruo"
        ChArray(269) = "Sa"
        ChArray(270) = "Sai"
        ChArray(271) = "San"
        ChArray(272) = "Sang"
        ChArray(273) = "Sao"
        ChArray(274) = "Se"
        ChArray(275) = "Sen"
        ChArray(276) = "Seng"
        ChArray(277) = "Sha"
        ChArray(278) = "Shai"
        ChArray(279) = "Shan"
        ChArray(280) = "Shang"
        ChArray(281) = "Shao"
        ChArray(282) = "She"
        ChArray(283) = "Shen"
        ChArray(284) = "Sheng"
        ChArray(285) = "Shi"
        ChArray(286) = "Shou"
        ChArray(287) = "Shu"
        ChArray(288) = "Shua"
        ChArray(289) = "Shuai"
        ChArray(290) = "Shuan"
        ChArray(291) = "Shuang"
        ChArray(292) = "Shui"
        ChArray(293) = "Shun"
        ChArray(294) = "Shuo"
        ChArray(295) = "Si"
        ChArray(296) = "Song"
        ChArray(297) = "Sou"
        ChArray(298) = "Su"
        ChArray(299) = "Suan"
        ChArray(300) = "Sui"
        ChArray(301) = "Sun"
        ChArray(302) = "Suo"
        ChArray(303) = "Ta"
        ChArray(304) = "Tai"
        ChArray(305) = "Tan"
        ChArray(306) = "Tang"
        ChArray(307) = "Tao"
        ChArray(308) = "Te"
        ChArray(309) = "Teng"
        ChArray(310) = "Ti"
        ChArray(311) = "Tian"
        ChArray(312) = "Tiao"
        ChArray(313) = "Tie"
        ChArray(314) = "Ting"
        ChArray(315) = "Tong"
        ChArray(316) = "Tou"
        ChArray(317) = "Tu"
        ChArray(318) = "Tuan"
        ChArray(319) = "Tui"
        ChArray(320) = "Tun"
        ChArray(321) = "Tuo"
        ChArray(322) = "Wa"
        ChArray(323) = "Wai"
        ChArray(324) = "Wan"
        ChArray(325) = "Wang"
        ChArray(326) = "Wei"
        ChArray(327) = "Wen"
        ChArray(328) = "Weng"
        ChArray(329) = "Wo"
        ChArray(330) = "Wu"
        ChArray(331) = "Xi"
        ChArray(332) = "Xia"
        ChArray(333) = "Xian"
        ChArray(334) = "Xiang"
        ChArray(335) = "Xiao"
        ChArray(336) = "Xie"
        ChArray(337) = "Xin"
        ChArray(338) = "Xing"
        ChArray(339) = "Xiong"
        ChArray(340) = "Xiu"
        ChArray(341) = "Xu"
        ChArray(342) = "Xuan"
        ChArray(343) = "Xue"
        ChArray(344) = "Xun"
        ChArray(345) = "Ya"
        ChArray(346) = "Yan"
        ChArray(347) = "Yang"
        ChArray(348) = "Yao"
        ChArray(349) = "Ye"
        ChArray(350) = "Yi"
        ChArray(351) = "Yin"
        ChArray(352) = "Ying"
        ChArray(353) = "Yo"
        ChArray(354) = "Yong"
        ChArray(355) = "You"
        ChArray(356) = "Yu"
        ChArray(357) = "Yuan"
        ChArray(358) = "Yue"
        ChArray(359) = "Yun"
        ChArray(360) = "Za"
        ChArray(361) = "Zai"
        ChArray(362) = "Zan"
        ChArray(363) = "Zang"
        ChArray(364) = "Zao"
        ChArray(365) = "Ze"
        ChArray(366) = "Zei"
        ChArray(367) = "Zen"
        ChArray(368) = "Zeng"
        ChArray(369) = "Zha"
        ChArray(370) = "Zhai"
        ChArray(371) = "Zhan"
        ChArray(372) = "Zhang"
        ChArray(373) = "Zhao"
        ChArray(374) = "Zhe"
        ChArray(375) = "Zhen"
        ChArray(376) = "Zheng"
        ChArray(377) = "Zhi"
        ChArray(378) = "Zhong"
        ChArray(379) = "Zhou"
        ChArray(380) = "Zhu"
        ChArray(381) = "Zhua"
        ChArray(382) = "Zhuai"
        ChArray(383) = "Zhuan"
        ChArray(384) = "Zhuang"
        ChArray(385) = "Zhui"
        ChArray(386) = "Zhun"
        ChArray(387) = "Zhuo"
        ChArray(388) = "Zi"
        ChArray(389) = "Zong"
        ChArray(390) = "Zou"
        ChArray(391) = "Zu"
        ChArray(392) = "Zuan"
        ChArray(393) = "Zui"
        ChArray(394) = "Zun"
        ChArray(395) = "Zuo"
        ' The pattern matches exactly one character in the given range. The With block lets
        ' .IsMatch below use this Regex without a variable, and a new Regex is built on each call.
        With New Regex("^[一-龥]$")
            Dim bytes(1) As Byte
            Dim strRet As String = ""
            Dim iNumCode As Integer = 0
            Dim iHighCode As Integer = 0
            Dim iLowCode As Integer = 0
            Dim chs() As Char = Chstr.ToCharArray
            For i As Integer = 0 To chs.Length - 1
                If .IsMatch(chs(i).ToString()) Then
                    ' The lookup expects two bytes from the system default encoding. The codes in
                    ' the table only line up when the default code page is the double-byte one the
                    ' table was built for.
                    bytes = Encoding.Default.GetBytes(chs(i).ToString())
                    iHighCode = bytes(0)
                    iLowCode = bytes(1)
                    ' The high byte and the low byte are combined and then shifted into a negative
                    ' number. For example, high 176 and low 161 give 176*256+161 = 45217, and
                    ' 45217 − 65536 = −20319, which equals NumStr(0), so the result is "A".
                    iNumCode = (iHighCode * 256 + iLowCode) - 65536
                    If (iNumCode > 0 AndAlso iNumCode < 160) Then
                        strRet += chs(i)
                        Continue For
                    End If
                    ' Codes listed here get their syllable directly and skip the range table. To
                    ' add another override, add another Case before Case Else.
                    Select Case iNumCode
                        Case -9254
                            strRet += "Zhen"
                        Case -8985
                            strRet += "Qian"
                        Case -5463
                            strRet += "Jia"
                        Case -8274
                            strRet += "Ge"
                        Case -5448
                            strRet += "Ga"
                        Case -5447
                            strRet += "La"
                        Case -4649
                            strRet += "Chen"
                        Case -5436
                            strRet += "Mao"
                        Case -5213
                            strRet += "Mao"
                        Case -3597
                            strRet += "Die"
                        Case -5659
                            strRet += "Tian"
                        Case Else
                            ' The scan runs from the highest entry downward and appends the
                            ' syllable of the first entry that is ≤ the code. For a code of
                            ' −20300, every entry above index 2 is greater, and NumStr(2) = −20304
                            ' is the first that is not, so "An" is appended. A code above −10254
                            ' stops at index 395 ("Zuo"). A code below −20319 matches no entry, so
                            ' nothing is appended for that character.
                            For j As Integer = NumStr.Length - 1 To 0 Step -1
                                If (NumStr(j) <= iNumCode) Then
                                    strRet += ChArray(j)
                                    Exit For
                                End If
                            Next
                    End Select
                Else
                    ' Characters outside the range, such as ASCII letters, digits and punctuation,
                    ' pass through unchanged and in their original positions.
                    strRet += chs(i).ToString()
                End If
            Next
            Return strRet
        End With
    End Function

    ''' <summary>
    ''' Percent-encodes the input byte by byte as "%XX" with uppercase hex. The bytes come from the
    ''' system default encoding, so the same text can produce different output on machines with
    ''' different code pages. An empty input gives an empty result.
    ''' </summary>
    Public Function GBKEncode(ByVal sInput As String) As String
        Dim sOut As String = ""
        Dim iLength As Integer = 0
        ' Every byte is escaped, including plain ASCII letters and digits. UTF8EncodeURI differs
        ' here, because it leaves characters below 128 as they are.
        Dim aBuffer() As Byte = Encoding.Default.GetBytes(sInput)

        Dim i As Integer
        For i = 0 To aBuffer.Length - 1
            ' For example, "A" becomes byte 65, which is written as "%41", and a tab "%09".
            sOut = sOut & "%" & Hex(aBuffer(i)).PadLeft(2, "0"c)
        Next

        Return sOut
    End Function

    ''' <summary>
    ''' Builds a UTF-8 percent-encoded string by hand from each UTF-16 code unit. Characters below
    ''' 128 are left untouched, and higher ones become two or three "%XX" groups. Because the
    ''' parameter and the return value are both Object, the calls and the concatenation here are
    ''' late-bound.
    ''' </summary>
    Public Function UTF8EncodeURI(ByVal szInput As Object)
        Dim wch, uch, szRet, nAsc
        ' Under Option Compare Text, both Nothing and "" compare equal to "". Either one is
        ' returned as it was passed in, and the loop does not run.
        If szInput = "" Then
            UTF8EncodeURI = szInput
            Exit Function
        End If

        Dim x As Object
        ' Mid is 1-based, so the counter runs from 1 to Len inclusive. Each step reads one UTF-16
        ' code unit.
        For x = 1 To Len(szInput)

            wch = Mid(szInput, x, 1)

            nAsc = AscW(wch)
            ' If AscW gives a negative value, adding 65536 brings it back into the range 0 to
            ' 65535, which the masks below expect.
            If nAsc < 0 Then nAsc = nAsc + 65536

            ' 65408 is &HFF80. A zero result means the value is below 128, so the character is
            ' appended raw. Spaces, "&", "?" and "/" are therefore not escaped.
            If (nAsc And 65408) = 0 Then
                szRet = szRet & wch
            ElseIf (nAsc And 63488) = 0 Then

                ' This branch covers values 128 to 2047 (no bits set under &HF800). For é (233),
                ' 233\64 = 3, and 3 Or 192 = 195, which is C3. Then 233 And 63 = 41, and 41 Or 128
                ' = 169, which is A9. The result is "%C3%A9". Every byte made here is 128 or more,
                ' so Hex always returns two digits and no padding is needed.
                uch = "%" & Hex(nAsc \ 64 Or 192) & "%" & Hex(nAsc And 63 Or 128)
                szRet = szRet & uch
            Else
                ' This branch covers values 2048 and up. For 2048, 2048\4096 = 0, and 0 Or 224 =
                ' E0. Next, 2048\64 = 32, 32 And 63 = 32, and 32 Or 128 = A0. Last, 2048 And 63 =
                ' 0, and 0 Or 128 = 80. The result is "%E0%A0%80". And binds tighter than Or, so
                ' each mask is applied before its marker bits are added.
                uch = "%" & Hex(nAsc \ 4096 Or 224) & _
                "%" & Hex((nAsc \ 64) And 63 Or 128) & _
                "%" & Hex(nAsc And 63 Or 128)
                szRet = szRet & uch
            End If
        Next
        UTF8EncodeURI = szRet
    End Function

    ''' <summary>
    ''' Loops forever, looking for top-level windows with the listed class names and titles and
    ''' closing any it finds. Each pass checks all four targets, so one pass can close several
    ''' dialogs at once.
    ''' </summary>
    Private Sub threadCheckError()
        While (True)
            Dim hwnd As IntPtr = 0
            Dim hwndChild As IntPtr = 0
            Dim className As String = "Internet Explorer_TridentDlgFrame"
            Dim title As String = "Internet Explorer 脚本错误"
            ' With parent and child-after both set to 0, FindWindowEx searches the top-level
            ' windows. Both the class name and the whole title must match exactly, so a change in
            ' the title text makes the lookup miss.
            hwnd = FindWindowEx(0, 0, className, title)
            If (hwnd.ToInt64() > 0) Then
                ' 16 is WM_CLOSE. SendMessage does not return until the dialog's window procedure
                ' has handled the message, so a dialog that is slow to close holds up this loop.
                SendMessage(hwnd, 16, 0, 0)
            End If

            ' "#32770" is the standard Win32 dialog class. The title filter is what narrows the
            ' match down to one kind of message box.
            className = "#32770"
            title = "来自网页的消息"
            hwnd = FindWindowEx(0, 0, className, title)
            If (hwnd.ToInt64() > 0) Then
                SendMessage(hwnd, 16, 0, 0)
            End If

            ' A Nothing class name lets FindWindowEx match any window class, so only the title
            ' decides the match.
            className = Nothing
            title = "设鬼搜索.exe - 系统错误"
            hwnd = FindWindowEx(0, 0, className, title)
            If (hwnd.ToInt64() > 0) Then
                SendMessage(hwnd, 16, 0, 0)
            End If

            className = Nothing
            title = "设鬼搜索: 设鬼搜索.exe - 系统错误"
            hwnd = FindWindowEx(0, 0, className, title)
            If (hwnd.ToInt64() > 0) Then
                SendMessage(hwnd, 16, 0, 0)
            End If

            ' Sleep(1) keeps the loop from spinning flat out, and DoEvents handles any messages
            ' waiting for the calling thread. The While has no exit, so the loop stops only when
            ' its thread is ended.
            Thread.Sleep(1)
            My.Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' Sends one HTML message over SMTP and returns True if Send succeeds. A failure during sending
    ''' gives False. The AttachFile argument is not read by this method.
    ''' </summary>
    Private Function SendMail(ReceiveAddress As String, Subject As String, Content As String, Optional AttachFile As Hashtable = Nothing) As Boolean
        Dim client As New SmtpClient("smtp.163.com")
        client.Credentials = New System.Net.NetworkCredential("sender@mail.example", "SMTP_PASSWORD")

        ' The steps from here up to the Try are not guarded. An empty or malformed ReceiveAddress
        ' makes To.Add throw, and that exception reaches the caller instead of a False return.
        Dim mailMsg As New MailMessage

        '设置邮件的基本信息
        mailMsg.SubjectEncoding = Encoding.GetEncoding("GB2312")
        ' The subject and the body are both encoded as GB2312, so characters that code page cannot
        ' represent will not come through intact.
        mailMsg.BodyEncoding = Encoding.GetEncoding("GB2312")
        mailMsg.Priority = MailPriority.Normal
        ' Content is sent as HTML, so markup in it is interpreted and plain line breaks are not
        ' shown as breaks.
        mailMsg.IsBodyHtml = True

        '发件人信息
        '发件人地址
        mailMsg.From = New MailAddress("sender@mail.example")

        '添加收件人
        mailMsg.To.Add(ReceiveAddress)

        '邮件标题与正文
        mailMsg.Subject = Subject
        mailMsg.Body = Content

        ' The Finally block disposes mailMsg and the client on both the success path and the failure path.
        Try
            '执行发送
            client.Send(mailMsg)

            Return True
        Catch
            ' The bare Catch turns any send failure into False, whether it is a connection,
            ' authentication or recipient error. The caller gets no exception details to tell
            ' these cases apart.
            Return False
        Finally
            '释放资源
            mailMsg.Dispose()
            client.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Writes the family's Name to the console. Passing Nothing fails when Name is read.
    ''' </summary>
    Private Sub GetFontFamilyName(ByVal sender As FontFamily)


        Console.WriteLine(sender.Name)
    End Sub

End Class
