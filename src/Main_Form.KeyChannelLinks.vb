' Handles the form's 200 channel-indicator buttons and links them to the keys listed in listKey.
' Clicking a button toggles it in or out of a pending selection, which is recorded in
' ColorChnIndLinkKeys by colour, and lists the keys whose mask includes that channel. The link and
' unlink buttons then fold every pending channel into the selected key's mask and store it in
' configDateDevice.sectionTM and arrKeysMask. ShowKeyLinkChnInd repaints all buttons from
' ColorChnIndLinkKeys, so that array is the shared state. Channels must be selected by clicking
' before link or unlink has anything to apply.
Imports conf_Mitavik_KP.PrjConstants
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills BtnChnIndBoxes slots 0 to 99 with the controls CI1 to CI100, so slot n holds control
    ''' number n+1. The array needs at least 100 elements or the last assignments go out of range.
    ''' </summary>
    Sub ActivateButtonIsChnInd()
        BtnChnIndBoxes(0) = CI1
        BtnChnIndBoxes(1) = CI2
        BtnChnIndBoxes(2) = CI3
        BtnChnIndBoxes(3) = CI4
        BtnChnIndBoxes(4) = CI5
        BtnChnIndBoxes(5) = CI6
        BtnChnIndBoxes(6) = CI7
        BtnChnIndBoxes(7) = CI8
        BtnChnIndBoxes(8) = CI9
        BtnChnIndBoxes(9) = CI10
        BtnChnIndBoxes(10) = CI11
        BtnChnIndBoxes(11) = CI12
        BtnChnIndBoxes(12) = CI13
        BtnChnIndBoxes(13) = CI14
        BtnChnIndBoxes(14) = CI15
        BtnChnIndBoxes(15) = CI16
        BtnChnIndBoxes(16) = CI17
        BtnChnIndBoxes(17) = CI18
        BtnChnIndBoxes(18) = CI19
        BtnChnIndBoxes(19) = CI20
        BtnChnIndBoxes(20) = CI21
        BtnChnIndBoxes(21) = CI22
        BtnChnIndBoxes(22) = CI23
        BtnChnIndBoxes(23) = CI24
        BtnChnIndBoxes(24) = CI25
        BtnChnIndBoxes(25) = CI26
        BtnChnIndBoxes(26) = CI27
        BtnChnIndBoxes(27) = CI28
        BtnChnIndBoxes(28) = CI29
        BtnChnIndBoxes(29) = CI30
        BtnChnIndBoxes(30) = CI31
        BtnChnIndBoxes(31) = CI32
        BtnChnIndBoxes(32) = CI33
        BtnChnIndBoxes(33) = CI34
        BtnChnIndBoxes(34) = CI35
        BtnChnIndBoxes(35) = CI36
        BtnChnIndBoxes(36) = CI37
        BtnChnIndBoxes(37) = CI38
        BtnChnIndBoxes(38) = CI39
        BtnChnIndBoxes(39) = CI40
        BtnChnIndBoxes(40) = CI41
        BtnChnIndBoxes(41) = CI42
        BtnChnIndBoxes(42) = CI43
        BtnChnIndBoxes(43) = CI44
        BtnChnIndBoxes(44) = CI45
        BtnChnIndBoxes(45) = CI46
        BtnChnIndBoxes(46) = CI47
        BtnChnIndBoxes(47) = CI48
        BtnChnIndBoxes(48) = CI49
        BtnChnIndBoxes(49) = CI50
        BtnChnIndBoxes(50) = CI51
        BtnChnIndBoxes(51) = CI52
        BtnChnIndBoxes(52) = CI53
        BtnChnIndBoxes(53) = CI54
        BtnChnIndBoxes(54) = CI55
        BtnChnIndBoxes(55) = CI56
        BtnChnIndBoxes(56) = CI57
        BtnChnIndBoxes(57) = CI58
        BtnChnIndBoxes(58) = CI59
        BtnChnIndBoxes(59) = CI60
        BtnChnIndBoxes(60) = CI61
        BtnChnIndBoxes(61) = CI62
        BtnChnIndBoxes(62) = CI63
        BtnChnIndBoxes(63) = CI64
        BtnChnIndBoxes(64) = CI65
        BtnChnIndBoxes(65) = CI66
        BtnChnIndBoxes(66) = CI67
        BtnChnIndBoxes(67) = CI68
        BtnChnIndBoxes(68) = CI69
        BtnChnIndBoxes(69) = CI70
        BtnChnIndBoxes(70) = CI71
        BtnChnIndBoxes(71) = CI72
        BtnChnIndBoxes(72) = CI73
        BtnChnIndBoxes(73) = CI74
        BtnChnIndBoxes(74) = CI75
        BtnChnIndBoxes(75) = CI76
        BtnChnIndBoxes(76) = CI77
        BtnChnIndBoxes(77) = CI78
        BtnChnIndBoxes(78) = CI79
        BtnChnIndBoxes(79) = CI80
        BtnChnIndBoxes(80) = CI81
        BtnChnIndBoxes(81) = CI82
        BtnChnIndBoxes(82) = CI83
        BtnChnIndBoxes(83) = CI84
        BtnChnIndBoxes(84) = CI85
        BtnChnIndBoxes(85) = CI86
        BtnChnIndBoxes(86) = CI87
        BtnChnIndBoxes(87) = CI88
        BtnChnIndBoxes(88) = CI89
        BtnChnIndBoxes(89) = CI90
        BtnChnIndBoxes(90) = CI91
        BtnChnIndBoxes(91) = CI92
        BtnChnIndBoxes(92) = CI93
        BtnChnIndBoxes(93) = CI94
        BtnChnIndBoxes(94) = CI95
        BtnChnIndBoxes(95) = CI96
        BtnChnIndBoxes(96) = CI97
        BtnChnIndBoxes(97) = CI98
        BtnChnIndBoxes(98) = CI99
        BtnChnIndBoxes(99) = CI100
    End Sub
    ''' <summary>
    ''' Repaints buttons CI_1 to CI_200 from ColorChnIndLinkKeys, with button n reading element n-1.
    ''' The click handler and both link bodies change only the array, so this call is what makes
    ''' their colour changes visible.
    ''' </summary>
    Sub ShowKeyLinkChnInd()
        CI_1.BackColor = ColorChnIndLinkKeys(0)
        CI_2.BackColor = ColorChnIndLinkKeys(1)
        CI_3.BackColor = ColorChnIndLinkKeys(2)
        CI_4.BackColor = ColorChnIndLinkKeys(3)
        CI_5.BackColor = ColorChnIndLinkKeys(4)
        CI_6.BackColor = ColorChnIndLinkKeys(5)
        CI_7.BackColor = ColorChnIndLinkKeys(6)
        CI_8.BackColor = ColorChnIndLinkKeys(7)
        CI_9.BackColor = ColorChnIndLinkKeys(8)
        CI_10.BackColor = ColorChnIndLinkKeys(9)
        CI_11.BackColor = ColorChnIndLinkKeys(10)
        CI_12.BackColor = ColorChnIndLinkKeys(11)
        CI_13.BackColor = ColorChnIndLinkKeys(12)
        CI_14.BackColor = ColorChnIndLinkKeys(13)
        CI_15.BackColor = ColorChnIndLinkKeys(14)
        CI_16.BackColor = ColorChnIndLinkKeys(15)
        CI_17.BackColor = ColorChnIndLinkKeys(16)
        CI_18.BackColor = ColorChnIndLinkKeys(17)
        CI_19.BackColor = ColorChnIndLinkKeys(18)
        CI_20.BackColor = ColorChnIndLinkKeys(19)
        CI_21.BackColor = ColorChnIndLinkKeys(20)
        CI_22.BackColor = ColorChnIndLinkKeys(21)
        CI_23.BackColor = ColorChnIndLinkKeys(22)
        CI_24.BackColor = ColorChnIndLinkKeys(23)
        CI_25.BackColor = ColorChnIndLinkKeys(24)
        CI_26.BackColor = ColorChnIndLinkKeys(25)
        CI_27.BackColor = ColorChnIndLinkKeys(26)
        CI_28.BackColor = ColorChnIndLinkKeys(27)
        CI_29.BackColor = ColorChnIndLinkKeys(28)
        ' From here on the index is written as "n - 1". It is the same mapping as the lines above,
        ' for example CI_30 reads element 29.
        CI_30.BackColor = ColorChnIndLinkKeys(30 - 1)
        CI_31.BackColor = ColorChnIndLinkKeys(31 - 1)
        CI_32.BackColor = ColorChnIndLinkKeys(32 - 1)
        CI_33.BackColor = ColorChnIndLinkKeys(33 - 1)
        CI_34.BackColor = ColorChnIndLinkKeys(34 - 1)
        CI_35.BackColor = ColorChnIndLinkKeys(35 - 1)
        CI_36.BackColor = ColorChnIndLinkKeys(36 - 1)
        CI_37.BackColor = ColorChnIndLinkKeys(37 - 1)
        CI_38.BackColor = ColorChnIndLinkKeys(38 - 1)
        CI_39.BackColor = ColorChnIndLinkKeys(39 - 1)
        CI_40.BackColor = ColorChnIndLinkKeys(40 - 1)
        CI_41.BackColor = ColorChnIndLinkKeys(41 - 1)
        CI_42.BackColor = ColorChnIndLinkKeys(42 - 1)
        CI_43.BackColor = ColorChnIndLinkKeys(43 - 1)
        CI_44.BackColor = ColorChnIndLinkKeys(44 - 1)
        CI_45.BackColor = ColorChnIndLinkKeys(45 - 1)
        CI_46.BackColor = ColorChnIndLinkKeys(46 - 1)
        CI_47.BackColor = ColorChnIndLinkKeys(47 - 1)
        CI_48.BackColor = ColorChnIndLinkKeys(48 - 1)
        CI_49.BackColor = ColorChnIndLinkKeys(49 - 1)
        CI_50.BackColor = ColorChnIndLinkKeys(50 - 1)
        CI_51.BackColor = ColorChnIndLinkKeys(51 - 1)
        CI_52.BackColor = ColorChnIndLinkKeys(52 - 1)
        CI_53.BackColor = ColorChnIndLinkKeys(53 - 1)
        CI_54.BackColor = ColorChnIndLinkKeys(54 - 1)
        CI_55.BackColor = ColorChnIndLinkKeys(55 - 1)
        CI_56.BackColor = ColorChnIndLinkKeys(56 - 1)
        CI_57.BackColor = ColorChnIndLinkKeys(57 - 1)
        CI_58.BackColor = ColorChnIndLinkKeys(58 - 1)
        CI_59.BackColor = ColorChnIndLinkKeys(59 - 1)
        CI_60.BackColor = ColorChnIndLinkKeys(60 - 1)
        CI_61.BackColor = ColorChnIndLinkKeys(61 - 1)
        CI_62.BackColor = ColorChnIndLinkKeys(62 - 1)
        CI_63.BackColor = ColorChnIndLinkKeys(63 - 1)
        CI_64.BackColor = ColorChnIndLinkKeys(64 - 1)
        CI_65.BackColor = ColorChnIndLinkKeys(65 - 1)
        CI_66.BackColor = ColorChnIndLinkKeys(66 - 1)
        CI_67.BackColor = ColorChnIndLinkKeys(67 - 1)
        CI_68.BackColor = ColorChnIndLinkKeys(68 - 1)
        CI_69.BackColor = ColorChnIndLinkKeys(69 - 1)
        CI_70.BackColor = ColorChnIndLinkKeys(70 - 1)
        CI_71.BackColor = ColorChnIndLinkKeys(71 - 1)
        CI_72.BackColor = ColorChnIndLinkKeys(72 - 1)
        CI_73.BackColor = ColorChnIndLinkKeys(73 - 1)
        CI_74.BackColor = ColorChnIndLinkKeys(74 - 1)
        CI_75.BackColor = ColorChnIndLinkKeys(75 - 1)
        CI_76.BackColor = ColorChnIndLinkKeys(76 - 1)
        CI_77.BackColor = ColorChnIndLinkKeys(77 - 1)
        CI_78.BackColor = ColorChnIndLinkKeys(78 - 1)
        CI_79.BackColor = ColorChnIndLinkKeys(79 - 1)
        CI_80.BackColor = ColorChnIndLinkKeys(80 - 1)
        CI_81.BackColor = ColorChnIndLinkKeys(81 - 1)
        CI_82.BackColor = ColorChnIndLinkKeys(82 - 1)
        CI_83.BackColor = ColorChnIndLinkKeys(83 - 1)
        CI_84.BackColor = ColorChnIndLinkKeys(84 - 1)
        CI_85.BackColor = ColorChnIndLinkKeys(85 - 1)
        CI_86.BackColor = ColorChnIndLinkKeys(86 - 1)
        CI_87.BackColor = ColorChnIndLinkKeys(87 - 1)
        CI_88.BackColor = ColorChnIndLinkKeys(88 - 1)
        CI_89.BackColor = ColorChnIndLinkKeys(89 - 1)
        CI_90.BackColor = ColorChnIndLinkKeys(90 - 1)
        CI_91.BackColor = ColorChnIndLinkKeys(91 - 1)
        CI_92.BackColor = ColorChnIndLinkKeys(92 - 1)
        CI_93.BackColor = ColorChnIndLinkKeys(93 - 1)
        CI_94.BackColor = ColorChnIndLinkKeys(94 - 1)
        CI_95.BackColor = ColorChnIndLinkKeys(95 - 1)
        CI_96.BackColor = ColorChnIndLinkKeys(96 - 1)
        CI_97.BackColor = ColorChnIndLinkKeys(97 - 1)
        CI_98.BackColor = ColorChnIndLinkKeys(98 - 1)
        CI_99.BackColor = ColorChnIndLinkKeys(99 - 1)
        CI_100.BackColor = ColorChnIndLinkKeys(100 - 1)
        CI_101.BackColor = ColorChnIndLinkKeys(101 - 1)
        CI_102.BackColor = ColorChnIndLinkKeys(102 - 1)
        CI_103.BackColor = ColorChnIndLinkKeys(103 - 1)
        CI_104.BackColor = ColorChnIndLinkKeys(104 - 1)
        CI_105.BackColor = ColorChnIndLinkKeys(105 - 1)
        CI_106.BackColor = ColorChnIndLinkKeys(106 - 1)
        CI_107.BackColor = ColorChnIndLinkKeys(107 - 1)
        CI_108.BackColor = ColorChnIndLinkKeys(108 - 1)
        CI_109.BackColor = ColorChnIndLinkKeys(109 - 1)
        CI_110.BackColor = ColorChnIndLinkKeys(110 - 1)
        CI_111.BackColor = ColorChnIndLinkKeys(111 - 1)
        CI_112.BackColor = ColorChnIndLinkKeys(112 - 1)
        CI_113.BackColor = ColorChnIndLinkKeys(113 - 1)
        CI_114.BackColor = ColorChnIndLinkKeys(114 - 1)
        CI_115.BackColor = ColorChnIndLinkKeys(115 - 1)
        CI_116.BackColor = ColorChnIndLinkKeys(116 - 1)
        CI_117.BackColor = ColorChnIndLinkKeys(117 - 1)
        CI_118.BackColor = ColorChnIndLinkKeys(118 - 1)
        CI_119.BackColor = ColorChnIndLinkKeys(119 - 1)
        CI_120.BackColor = ColorChnIndLinkKeys(120 - 1)
        CI_121.BackColor = ColorChnIndLinkKeys(121 - 1)
        CI_122.BackColor = ColorChnIndLinkKeys(122 - 1)
        CI_123.BackColor = ColorChnIndLinkKeys(123 - 1)
        CI_124.BackColor = ColorChnIndLinkKeys(124 - 1)
        CI_125.BackColor = ColorChnIndLinkKeys(125 - 1)
        CI_126.BackColor = ColorChnIndLinkKeys(126 - 1)
        CI_127.BackColor = ColorChnIndLinkKeys(127 - 1)
        CI_128.BackColor = ColorChnIndLinkKeys(128 - 1)
        CI_129.BackColor = ColorChnIndLinkKeys(129 - 1)
        CI_130.BackColor = ColorChnIndLinkKeys(130 - 1)
        CI_131.BackColor = ColorChnIndLinkKeys(131 - 1)
        CI_132.BackColor = ColorChnIndLinkKeys(132 - 1)
        CI_133.BackColor = ColorChnIndLinkKeys(133 - 1)
        CI_134.BackColor = ColorChnIndLinkKeys(134 - 1)
        CI_135.BackColor = ColorChnIndLinkKeys(135 - 1)
        CI_136.BackColor = ColorChnIndLinkKeys(136 - 1)
        CI_137.BackColor = ColorChnIndLinkKeys(137 - 1)
        CI_138.BackColor = ColorChnIndLinkKeys(138 - 1)
        CI_139.BackColor = ColorChnIndLinkKeys(139 - 1)
        CI_140.BackColor = ColorChnIndLinkKeys(140 - 1)
        CI_141.BackColor = ColorChnIndLinkKeys(141 - 1)
        CI_142.BackColor = ColorChnIndLinkKeys(142 - 1)
        CI_143.BackColor = ColorChnIndLinkKeys(143 - 1)
        CI_144.BackColor = ColorChnIndLinkKeys(144 - 1)
        CI_145.BackColor = ColorChnIndLinkKeys(145 - 1)
        CI_146.BackColor = ColorChnIndLinkKeys(146 - 1)
        CI_147.BackColor = ColorChnIndLinkKeys(147 - 1)
        CI_148.BackColor = ColorChnIndLinkKeys(148 - 1)
        CI_149.BackColor = ColorChnIndLinkKeys(149 - 1)
        CI_150.BackColor = ColorChnIndLinkKeys(150 - 1)
        CI_151.BackColor = ColorChnIndLinkKeys(151 - 1)
        CI_152.BackColor = ColorChnIndLinkKeys(152 - 1)
        CI_153.BackColor = ColorChnIndLinkKeys(153 - 1)
        CI_154.BackColor = ColorChnIndLinkKeys(154 - 1)
        CI_155.BackColor = ColorChnIndLinkKeys(155 - 1)
        CI_156.BackColor = ColorChnIndLinkKeys(156 - 1)
        CI_157.BackColor = ColorChnIndLinkKeys(157 - 1)
        CI_158.BackColor = ColorChnIndLinkKeys(158 - 1)
        CI_159.BackColor = ColorChnIndLinkKeys(159 - 1)
        CI_160.BackColor = ColorChnIndLinkKeys(160 - 1)
        CI_161.BackColor = ColorChnIndLinkKeys(161 - 1)
        CI_162.BackColor = ColorChnIndLinkKeys(162 - 1)
        CI_163.BackColor = ColorChnIndLinkKeys(163 - 1)
        CI_164.BackColor = ColorChnIndLinkKeys(164 - 1)
        CI_165.BackColor = ColorChnIndLinkKeys(165 - 1)
        CI_166.BackColor = ColorChnIndLinkKeys(166 - 1)
        CI_167.BackColor = ColorChnIndLinkKeys(167 - 1)
        CI_168.BackColor = ColorChnIndLinkKeys(168 - 1)
        CI_169.BackColor = ColorChnIndLinkKeys(169 - 1)
        CI_170.BackColor = ColorChnIndLinkKeys(170 - 1)
        CI_171.BackColor = ColorChnIndLinkKeys(171 - 1)
        CI_172.BackColor = ColorChnIndLinkKeys(172 - 1)
        CI_173.BackColor = ColorChnIndLinkKeys(173 - 1)
        CI_174.BackColor = ColorChnIndLinkKeys(174 - 1)
        CI_175.BackColor = ColorChnIndLinkKeys(175 - 1)
        CI_176.BackColor = ColorChnIndLinkKeys(176 - 1)
        CI_177.BackColor = ColorChnIndLinkKeys(177 - 1)
        CI_178.BackColor = ColorChnIndLinkKeys(178 - 1)
        CI_179.BackColor = ColorChnIndLinkKeys(179 - 1)
        CI_180.BackColor = ColorChnIndLinkKeys(180 - 1)
        CI_181.BackColor = ColorChnIndLinkKeys(181 - 1)
        CI_182.BackColor = ColorChnIndLinkKeys(182 - 1)
        CI_183.BackColor = ColorChnIndLinkKeys(183 - 1)
        CI_184.BackColor = ColorChnIndLinkKeys(184 - 1)
        CI_185.BackColor = ColorChnIndLinkKeys(185 - 1)
        CI_186.BackColor = ColorChnIndLinkKeys(186 - 1)
        CI_187.BackColor = ColorChnIndLinkKeys(187 - 1)
        CI_188.BackColor = ColorChnIndLinkKeys(188 - 1)
        CI_189.BackColor = ColorChnIndLinkKeys(189 - 1)
        CI_190.BackColor = ColorChnIndLinkKeys(190 - 1)
        CI_191.BackColor = ColorChnIndLinkKeys(191 - 1)
        CI_192.BackColor = ColorChnIndLinkKeys(192 - 1)
        CI_193.BackColor = ColorChnIndLinkKeys(193 - 1)
        CI_194.BackColor = ColorChnIndLinkKeys(194 - 1)
        CI_195.BackColor = ColorChnIndLinkKeys(195 - 1)
        CI_196.BackColor = ColorChnIndLinkKeys(196 - 1)
        CI_197.BackColor = ColorChnIndLinkKeys(197 - 1)
        CI_198.BackColor = ColorChnIndLinkKeys(198 - 1)
        CI_199.BackColor = ColorChnIndLinkKeys(199 - 1)
        CI_200.BackColor = ColorChnIndLinkKeys(200 - 1)
    End Sub
    ''' <summary>
    ''' One handler serves all 200 CI_ buttons. It works out the channel from the clicked button's
    ''' caption and toggles that channel's pending selection. It then rebuilds listKeyOfChnInd and
    ''' arrAllKeyChanInd from the keys in listKey whose mask IsDevLinckPoo accepts for this channel.
    ''' </summary>
    Private Sub CI_50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CI_1.Click, CI_2.Click, CI_3.Click, CI_4.Click, CI_5.Click, CI_6.Click, CI_7.Click, CI_8.Click, CI_9.Click, CI_10.Click, CI_11.Click, CI_12.Click, _
        CI_13.Click, CI_14.Click, CI_15.Click, CI_16.Click, CI_17.Click, CI_18.Click, CI_19.Click, CI_20.Click, CI_21.Click, CI_22.Click, CI_23.Click, CI_24.Click, _
        CI_25.Click, CI_26.Click, CI_27.Click, CI_28.Click, CI_29.Click, CI_30.Click, CI_31.Click, CI_32.Click, CI_33.Click, CI_34.Click, CI_35.Click, CI_36.Click, _
        CI_37.Click, CI_38.Click, CI_39.Click, CI_40.Click, CI_41.Click, CI_42.Click, CI_43.Click, CI_44.Click, CI_45.Click, CI_46.Click, CI_47.Click, CI_48.Click, _
        CI_49.Click, CI_50.Click, CI_51.Click, CI_52.Click, CI_53.Click, CI_54.Click, CI_55.Click, CI_56.Click, CI_57.Click, CI_58.Click, CI_59.Click, CI_60.Click, _
        CI_61.Click, CI_62.Click, CI_63.Click, CI_64.Click, CI_65.Click, CI_66.Click, CI_67.Click, CI_68.Click, CI_69.Click, CI_70.Click, CI_71.Click, CI_72.Click, _
        CI_73.Click, CI_74.Click, CI_75.Click, CI_76.Click, CI_77.Click, CI_78.Click, CI_79.Click, CI_80.Click, CI_81.Click, CI_82.Click, CI_83.Click, CI_84.Click, _
        CI_85.Click, CI_86.Click, CI_87.Click, CI_88.Click, CI_89.Click, CI_90.Click, CI_91.Click, CI_92.Click, CI_93.Click, CI_94.Click, CI_95.Click, CI_96.Click, _
        CI_97.Click, CI_98.Click, CI_99.Click, CI_100.Click, CI_101.Click, CI_102.Click, CI_103.Click, CI_104.Click, CI_105.Click, CI_106.Click, CI_107.Click, _
        CI_108.Click, CI_109.Click, CI_110.Click, CI_111.Click, CI_112.Click, CI_113.Click, CI_114.Click, CI_115.Click, CI_116.Click, CI_117.Click, CI_118.Click, _
        CI_119.Click, CI_120.Click, CI_121.Click, CI_122.Click, CI_123.Click, CI_124.Click, CI_125.Click, CI_126.Click, CI_127.Click, CI_128.Click, CI_129.Click, _
        CI_130.Click, CI_131.Click, CI_132.Click, CI_133.Click, CI_134.Click, CI_135.Click, CI_136.Click, CI_137.Click, CI_138.Click, CI_139.Click, CI_140.Click, _
        CI_141.Click, CI_142.Click, CI_143.Click, CI_144.Click, CI_145.Click, CI_146.Click, CI_147.Click, CI_148.Click, CI_149.Click, CI_150.Click, CI_151.Click, _
        CI_152.Click, CI_153.Click, CI_154.Click, CI_155.Click, CI_156.Click, CI_157.Click, CI_158.Click, CI_159.Click, CI_160.Click, CI_161.Click, CI_162.Click, _
        CI_163.Click, CI_164.Click, CI_165.Click, CI_166.Click, CI_167.Click, CI_168.Click, CI_169.Click, CI_170.Click, CI_171.Click, CI_172.Click, CI_173.Click, _
        CI_174.Click, CI_175.Click, CI_176.Click, CI_177.Click, CI_178.Click, CI_179.Click, CI_180.Click, CI_181.Click, CI_182.Click, CI_183.Click, CI_184.Click, _
        CI_185.Click, CI_186.Click, CI_187.Click, CI_188.Click, CI_189.Click, CI_190.Click, CI_191.Click, CI_192.Click, CI_193.Click, CI_194.Click, CI_195.Click, _
        CI_196.Click, CI_197.Click, CI_198.Click, CI_199.Click, CI_200.Click
        ' The channel index comes from the button's Text, not from its name. Each caption must
        ' therefore be the 1-based channel number, for example "50" gives index 49. A non-numeric
        ' caption makes CInt throw.
        Dim numChnInd As Integer = CInt(CType(sender, System.Windows.Forms.Button).Text) - 1
        Dim FIO As String
        Dim i As Integer
        Dim j As Integer
        Dim maskaKey As String
        Dim tmpKeyID As String
        Dim tmpTextIndAndKey As String
        Dim ii As Integer
        Dim iddd As Integer
        Dim tmpS As String
        '
        ReDim arrAllKeyChanInd(0)
        '
        FIO = ""
        ' Right after this, lastNumChnIndClickMouse is stored 1-based, so 0 still means no channel
        ' has been clicked. BtnUnlinkKeyGraf_Body relies on that when it decides whether to
        ' refresh the per-channel key window.
        i = 0
        '
        lastNumChnIndClickMouse = numChnInd + 1
        '
        If CType(sender, System.Windows.Forms.Button).BackColor = colorSel Then
            ' The button is currently pending, so this click cancels the selection. The channel
            ' goes back to the linked colour if ISChnIndLinkKeys says it is already linked to a
            ' key, and to colorOff otherwise. The colour is written both to the button and to
            ' ColorChnIndLinkKeys, because the link and unlink bodies read only the array.
            If ISChnIndLinkKeys(numChnInd) Then
                CType(sender, System.Windows.Forms.Button).BackColor = colorSelChnIndOfKeys
                ColorChnIndLinkKeys(numChnInd) = colorSelChnIndOfKeys
            Else
                CType(sender, System.Windows.Forms.Button).BackColor = colorOff
                ColorChnIndLinkKeys(numChnInd) = colorOff
            End If
        Else
            ' Any colour other than colorSel, whether linked or off, becomes pending. The link and
            ' unlink bodies later act only on channels whose colour is exactly colorSel.
            CType(sender, System.Windows.Forms.Button).BackColor = colorSel
            ColorChnIndLinkKeys(numChnInd) = colorSel
        End If
        '
        listKeyOfChnInd.Items.Clear()

        ' Scans every key row in listKey. The row index i is also used as the index into
        ' arrKeysMask, so the two must stay aligned.
        For i = 0 To listKey.Items.Count - 1
            tmpS = ""
            maskaKey = listKey.Items(i)
            tmpKeyID = ""
            ' Rows are expected to look like "number, keyID, FIO". ii is the 1-based position of
            ' the first comma, and iddd is the position of the second comma, searched from just
            ' after the first.
            ii = InStr(maskaKey, ",")
            iddd = InStr(ii + 1, maskaKey, ",")
            ' A row with no comma is skipped. The Mid lengths below also assume a second comma is
            ' present.
            If ii > 0 Then
                ' The key ID lies between the two commas, minus the space that follows each comma.
                ' For "001, ABC, Name", ii=4 and iddd=9, so Mid(s, 6, 3) gives "ABC".
                tmpKeyID = Mid(listKey.Items(i), ii + 2, iddd - ii - 2)
                ' The mask is taken from arrKeysMask, not parsed from the row text. That is why
                ' arrKeysMask must match listKey row by row.
                tmpS = arrKeysMask(i)
                ' FIO is the rest of the row after the second comma and its space. For "001, ABC,
                ' Name", which has length 14, Mid(s, 11, 14-9-1) gives "Name".
                FIO = Mid(listKey.Items(i), iddd + 2, maskaKey.Length - iddd - 1)
                '
                If IsDevLinckPoo(CType(sender, System.Windows.Forms.Button).Text - 1, Trim(tmpS)) Then
                    ' The displayed row is rebuilt from the first five characters of the key row,
                    ' for example "001, ", followed by the key ID, ", " and the FIO.
                    listKeyOfChnInd.Items.Add(Mid(listKey.Items(i), 1, 5) & tmpKeyID & ", " & FIO)
                    '
                    If listKeyOfChnInd.Items.Count > 1 Then
                        ' arrAllKeyChanInd was reset to one element at the start of the click. The
                        ' first match therefore fills element 0, and each later match grows the
                        ' array by one before writing to its last slot. With no matches, the array
                        ' still has one element with default fields.
                        ReDim Preserve arrAllKeyChanInd(arrAllKeyChanInd.Length)
                    End If
                    ' indxKey holds the key's row in listKey. numKey is parsed from the row's
                    ' first four characters, while the link bodies read only three characters for
                    ' the same number.
                    arrAllKeyChanInd(arrAllKeyChanInd.Length - 1).indxKey = i
                    arrAllKeyChanInd(arrAllKeyChanInd.Length - 1).numKey = CInt(Mid(listKey.Items(i), 1, 4))
                    arrAllKeyChanInd(arrAllKeyChanInd.Length - 1).keyID = tmpKeyID
                    arrAllKeyChanInd(arrAllKeyChanInd.Length - 1).FIO = FIO
                End If
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Removes every pending channel from the selected key's mask. It then stores the new mask in
    ''' the matching sectionTM entry and in arrKeysMask, and redraws the key row. Nothing happens
    ''' while MainPanelForKeys is disabled.
    ''' </summary>
    Private sub BtnUnlinkKeyGraf_Body()
        Dim indxj As UInteger
        Dim maskaKey As String
        Dim tmpStr As String
        Dim i As Integer
        Dim selKeyNumberString As String
        Dim numGrf As String
        Dim indxDev As Integer
        Dim k As Integer


        maskaKey = ""
        indxj = 0
        tmpStr = ""
        selKeyNumberString = ""
        '
        If MainPanelForKeys.Enabled Then
            ' Starts from the selected key's current mask. ChangeMaskKey then updates it once for
            ' each pending channel, receiving the 1-based channel number and False.
            maskaKey = Trim(GetMaskaKey_OfIndex(listKey.SelectedIndex))
            For k = 0 To 199
                numGrf = CStr(k + 1)
                ' Only channels whose colour is exactly colorSel are affected. Each affected
                ' channel is reset to colorOff and marked as not linked, even if it was never
                ' linked to this key.
                If ColorChnIndLinkKeys(k) = colorSel Then
                    maskaKey = ChangeMaskKey(CInt(numGrf), maskaKey, False)
                    ColorChnIndLinkKeys(k) = colorOff
                    ISChnIndLinkKeys(k) = False
                End If
            Next
            ' The buttons are repainted before the device lookup. If no device matches, the colour
            ' and ISChnIndLinkKeys changes above still remain while the mask is not stored.
            ShowKeyLinkChnInd()
            ' The key number is the first three characters of the selected row. It is compared
            ' numerically with numKey, so "007" matches 7, and a non-numeric prefix makes CDbl
            ' throw.
            selKeyNumberString = Mid(Trim(CType(listKey.SelectedItem, String)), 1, 3)
            indxDev = -1
            ' The first sectionTM entry with that key number wins, because the loop stops at Exit
            ' For.
            For i = 0 To configDateDevice.sectionTM.Length - 1
                If configDateDevice.sectionTM(i).numKey = CDbl(selKeyNumberString) Then
                    indxDev = i
                    Exit For
                End If
            Next
            If indxDev = -1 Then Exit sub
            ' The same mask string is written to both the device configuration and arrKeysMask.
            ' This keeps the click handler's later mask checks consistent with the stored
            ' configuration.
            configDateDevice.sectionTM(indxDev).maskZon200bit = maskaKey
            arrKeysMask(listKey.SelectedIndex) = maskaKey
            ' The row is rebuilt as "number, keyID, FIO" from the configuration, which keeps the
            ' two-comma format the click handler parses.
            listKey.Items(listKey.SelectedIndex) = selKeyNumberString & ", " & configDateDevice.sectionTM(indxDev).keyID & ", " & configDateDevice.sectionTM(indxDev).FIO
            listKey.Refresh()
            ' If a channel was clicked earlier, its key list is rebuilt so that it no longer shows
            ' this key. RefreshWinKeyOfChInd receives the 1-based channel number.
            If lastNumChnIndClickMouse > 0 Then RefreshWinKeyOfChInd(lastNumChnIndClickMouse)
        End If
    End Sub
    Private Sub BtnUnlinkKeyGraf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnlinkKeyGraf.Click
        BtnUnlinkKeyGraf_Body()
    End Sub

    ''' <summary>
    ''' Mirrors BtnUnlinkKeyGraf_Body but adds the pending channels to the selected key's mask. It
    ''' passes True to ChangeMaskKey and marks each of those channels as linked, with
    ''' colorSelChnIndOfKeys.
    ''' </summary>
    Private Sub BtnLinkKeyGraf_Body()
        Dim maskaKey As String
        Dim numKeyCurrent As String
        Dim j As String
        Dim i As Integer
        Dim selKeyNumberString As String
        Dim selKeyNumber As Integer
        Dim devNum As Integer
        '
        maskaKey = ""
        j = ""
        i = 0
        selKeyNumberString = ""
        '
        If MainPanelForKeys.Enabled Then
            maskaKey = Trim(GetMaskaKey_OfIndex(listKey.SelectedIndex))
            For i = 0 To 199
                j = CStr(i + 1)
                ' After linking, a channel shows colorSelChnIndOfKeys. A later click that cancels
                ' a selection therefore restores that colour rather than colorOff, because
                ' ISChnIndLinkKeys is now True.
                If ColorChnIndLinkKeys(i) = colorSel Then
                    maskaKey = ChangeMaskKey(CInt(j), maskaKey, True)
                    ColorChnIndLinkKeys(i) = colorSelChnIndOfKeys
                    ISChnIndLinkKeys(i) = True
                End If
            Next
            ' As with unlink, the repaint happens before the device is found. An unmatched key
            ' number leaves the channels coloured as linked without the mask being saved.
            ShowKeyLinkChnInd()
            selKeyNumberString = Mid(Trim(CType(listKey.SelectedItem, String)), 1, 3)
            devNum = -1
            ' There is no Exit For here, so if several sectionTM entries share the key number, the
            ' last one is used. The unlink body uses the first one instead.
            For i = 0 To configDateDevice.sectionTM.Length - 1
                If configDateDevice.sectionTM(i).numKey = CDbl(selKeyNumberString) Then
                    devNum = i
                End If
            Next
            If devNum = -1 Then Exit sub
            configDateDevice.sectionTM(devNum).maskZon200bit = maskaKey
            arrKeysMask(listKey.SelectedIndex) = maskaKey
            ' The key row is rewritten here, but this body neither refreshes listKey nor calls
            ' RefreshWinKeyOfChInd, unlike the unlink body.
            listKey.Items(listKey.SelectedIndex) = CStr(selKeyNumberString) & ", " & configDateDevice.sectionTM(devNum).keyID & ", " & configDateDevice.sectionTM(devNum).FIO
        End If
    End Sub
    Private Sub BtnLinkKeyGraf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinkKeyGraf.Click
        BtnLinkKeyGraf_Body()
    End Sub

    Private Sub AboutPRO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutPRO.Click
        ' The Using block disposes the about form once its modal ShowDialog returns.
        Using forma As New fAbout
            forma.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Returns the 1-based number of the first channel indicator in sectionChInd whose device
    ''' address equals adrDev, and whose zone is either the normalised zone or zoneTotalStr. It
    ''' returns -1 if none matches, so 0 is never returned.
    ''' </summary>
    Function GetChnIndOfDevAndZone(adrDev As String, nZone As String) As Integer
        Dim chIndMass(maxNumChanlIndc - 1) As chIndType
        Dim i As Integer
        '
        If Trim(nZone).Length = 1 Then
            ' Zone numbers are turned into "Z" plus two digits. "5" becomes "Z05", while "12"
            ' already has two digits and becomes "Z12". The length test uses the trimmed text, but
            ' the untrimmed value is concatenated.
            nZone = "Z0" & nZone
        Else
            nZone = "Z" & nZone
        End If
        '
        For i = 0 To 199
            ' Null addresses and zones are copied into chIndMass as "null". The match below
            ' compares the sectionChInd fields directly, not these copies.
            If configDateDevice.sectionChInd(i).adrDev Is Nothing Then
                chIndMass(i).adrDev = "null"
            Else
                chIndMass(i).adrDev = configDateDevice.sectionChInd(i).adrDev
            End If
            If configDateDevice.sectionChInd(i).adrZone Is Nothing Then
                chIndMass(i).adrZone = "null"
            Else
                chIndMass(i).adrZone = configDateDevice.sectionChInd(i).adrZone
            End If
            ' A channel assigned to zoneTotalStr matches adrDev whatever zone is requested.
            ' Because the scan runs from channel 1 upwards, an earlier whole-device channel wins
            ' over a later exact zone match.
            If configDateDevice.sectionChInd(i).adrDev = adrDev And (configDateDevice.sectionChInd(i).adrZone = nZone Or configDateDevice.sectionChInd(i).adrZone = zoneTotalStr) Then Return i + 1
        Next
        Return -1
    End Function

    ''' <summary>
    ''' All the work is done in BtnUnpinAllZones_. This handler only forwards the click.
    ''' </summary>
    Private Sub BtnUnpinAllZones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnpinAllZones.Click
        BtnUnpinAllZones_()
    End Sub

End Class
