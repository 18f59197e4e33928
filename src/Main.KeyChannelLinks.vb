' Links keys to 200 indication channels and unlinks channels from device zones, keeping button
' colors, per-channel flags and the stored configuration in step. Channel state lives in
' ColorChnIndLinkKeys and ISChnIndLinkKeys by 0-based index, while buttons, messages and lookups
' use 1-based channel numbers, and ShowKeyLinkChnInd copies the color array onto the CI_1..CI_200
' buttons, so a change to the array shows only once it runs. A click on a channel button toggles
' its selected color and lists the keys that IsDevLinckPoo accepts for that channel. The link and
' unlink bodies then apply every selected channel to the mask of the key chosen in listKey and
' write the result to both arrKeysMask and the matching sectionTM entry, rebuilding the list item
' in the "number, keyID, FIO" form that the click handler parses. The zone part maps a device and
' zone to a channel number and clears all channel entries of one device after confirmation.
Partial Public Class Main
   Inherits Form

   ''' <summary>
   ''' Fills slots 0 to 99 of BtnChnIndBoxes with buttons CI1 to CI100, so slot n holds CI(n+1);
   ''' these are a different set from the CI_1..CI_200 buttons painted by ShowKeyLinkChnInd, and the
   ''' array needs at least 100 slots.
   ''' </summary>
   Public Sub ActivateButtonIsChnInd()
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
   ''' Repaints all 200 channel buttons from ColorChnIndLinkKeys, button CI_n taking element n-1.
   ''' The buttons are not tied to the array, so code that changes colors in the array must call
   ''' this afterwards, as both link bodies do.
   ''' </summary>
   Public Sub ShowKeyLinkChnInd()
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
      CI_30.BackColor = ColorChnIndLinkKeys(29)

      CI_31.BackColor = ColorChnIndLinkKeys(30)
      CI_32.BackColor = ColorChnIndLinkKeys(31)
      CI_33.BackColor = ColorChnIndLinkKeys(32)
      CI_34.BackColor = ColorChnIndLinkKeys(33)
      CI_35.BackColor = ColorChnIndLinkKeys(34)
      CI_36.BackColor = ColorChnIndLinkKeys(35)
      CI_37.BackColor = ColorChnIndLinkKeys(36)
      CI_38.BackColor = ColorChnIndLinkKeys(37)
      CI_39.BackColor = ColorChnIndLinkKeys(38)
      CI_40.BackColor = ColorChnIndLinkKeys(39)

      CI_41.BackColor = ColorChnIndLinkKeys(40)
      CI_42.BackColor = ColorChnIndLinkKeys(41)
      CI_43.BackColor = ColorChnIndLinkKeys(42)
      CI_44.BackColor = ColorChnIndLinkKeys(43)
      CI_45.BackColor = ColorChnIndLinkKeys(44)
      CI_46.BackColor = ColorChnIndLinkKeys(45)
      CI_47.BackColor = ColorChnIndLinkKeys(46)
      CI_48.BackColor = ColorChnIndLinkKeys(47)
      CI_49.BackColor = ColorChnIndLinkKeys(48)
      CI_50.BackColor = ColorChnIndLinkKeys(49)

      CI_51.BackColor = ColorChnIndLinkKeys(50)
      CI_52.BackColor = ColorChnIndLinkKeys(51)
      CI_53.BackColor = ColorChnIndLinkKeys(52)
      CI_54.BackColor = ColorChnIndLinkKeys(53)
      CI_55.BackColor = ColorChnIndLinkKeys(54)
      CI_56.BackColor = ColorChnIndLinkKeys(55)
      CI_57.BackColor = ColorChnIndLinkKeys(56)
      CI_58.BackColor = ColorChnIndLinkKeys(57)
      CI_59.BackColor = ColorChnIndLinkKeys(58)
      CI_60.BackColor = ColorChnIndLinkKeys(59)

      CI_61.BackColor = ColorChnIndLinkKeys(60)
      CI_62.BackColor = ColorChnIndLinkKeys(61)
      CI_63.BackColor = ColorChnIndLinkKeys(62)
      CI_64.BackColor = ColorChnIndLinkKeys(63)
      CI_65.BackColor = ColorChnIndLinkKeys(64)
      CI_66.BackColor = ColorChnIndLinkKeys(65)
      CI_67.BackColor = ColorChnIndLinkKeys(66)
      CI_68.BackColor = ColorChnIndLinkKeys(67)
      CI_69.BackColor = ColorChnIndLinkKeys(68)
      CI_70.BackColor = ColorChnIndLinkKeys(69)

      CI_71.BackColor = ColorChnIndLinkKeys(70)
      CI_72.BackColor = ColorChnIndLinkKeys(71)
      CI_73.BackColor = ColorChnIndLinkKeys(72)
      CI_74.BackColor = ColorChnIndLinkKeys(73)
      CI_75.BackColor = ColorChnIndLinkKeys(74)
      CI_76.BackColor = ColorChnIndLinkKeys(75)
      CI_77.BackColor = ColorChnIndLinkKeys(76)
      CI_78.BackColor = ColorChnIndLinkKeys(77)
      CI_79.BackColor = ColorChnIndLinkKeys(78)
      CI_80.BackColor = ColorChnIndLinkKeys(79)

      CI_81.BackColor = ColorChnIndLinkKeys(80)
      CI_82.BackColor = ColorChnIndLinkKeys(81)
      CI_83.BackColor = ColorChnIndLinkKeys(82)
      CI_84.BackColor = ColorChnIndLinkKeys(83)
      CI_85.BackColor = ColorChnIndLinkKeys(84)
      CI_86.BackColor = ColorChnIndLinkKeys(85)
      CI_87.BackColor = ColorChnIndLinkKeys(86)
      CI_88.BackColor = ColorChnIndLinkKeys(87)
      CI_89.BackColor = ColorChnIndLinkKeys(88)
      CI_90.BackColor = ColorChnIndLinkKeys(89)

      CI_91.BackColor = ColorChnIndLinkKeys(90)
      CI_92.BackColor = ColorChnIndLinkKeys(91)
      CI_93.BackColor = ColorChnIndLinkKeys(92)
      CI_94.BackColor = ColorChnIndLinkKeys(93)
      CI_95.BackColor = ColorChnIndLinkKeys(94)
      CI_96.BackColor = ColorChnIndLinkKeys(95)
      CI_97.BackColor = ColorChnIndLinkKeys(96)
      CI_98.BackColor = ColorChnIndLinkKeys(97)
      CI_99.BackColor = ColorChnIndLinkKeys(98)
      CI_100.BackColor = ColorChnIndLinkKeys(99)

      CI_101.BackColor = ColorChnIndLinkKeys(100)
      CI_102.BackColor = ColorChnIndLinkKeys(101)
      CI_103.BackColor = ColorChnIndLinkKeys(102)
      CI_104.BackColor = ColorChnIndLinkKeys(103)
      CI_105.BackColor = ColorChnIndLinkKeys(104)
      CI_106.BackColor = ColorChnIndLinkKeys(105)
      CI_107.BackColor = ColorChnIndLinkKeys(106)
      CI_108.BackColor = ColorChnIndLinkKeys(107)
      CI_109.BackColor = ColorChnIndLinkKeys(108)
      CI_110.BackColor = ColorChnIndLinkKeys(109)

      CI_111.BackColor = ColorChnIndLinkKeys(110)
      CI_112.BackColor = ColorChnIndLinkKeys(111)
      CI_113.BackColor = ColorChnIndLinkKeys(112)
      CI_114.BackColor = ColorChnIndLinkKeys(113)
      CI_115.BackColor = ColorChnIndLinkKeys(114)
      CI_116.BackColor = ColorChnIndLinkKeys(115)
      CI_117.BackColor = ColorChnIndLinkKeys(116)
      CI_118.BackColor = ColorChnIndLinkKeys(117)
      CI_119.BackColor = ColorChnIndLinkKeys(118)
      CI_120.BackColor = ColorChnIndLinkKeys(119)

      CI_121.BackColor = ColorChnIndLinkKeys(120)
      CI_122.BackColor = ColorChnIndLinkKeys(121)
      CI_123.BackColor = ColorChnIndLinkKeys(122)
      CI_124.BackColor = ColorChnIndLinkKeys(123)
      CI_125.BackColor = ColorChnIndLinkKeys(124)
      CI_126.BackColor = ColorChnIndLinkKeys(125)
      CI_127.BackColor = ColorChnIndLinkKeys(126)
      CI_128.BackColor = ColorChnIndLinkKeys(127)
      CI_129.BackColor = ColorChnIndLinkKeys(128)
      CI_130.BackColor = ColorChnIndLinkKeys(129)

      CI_131.BackColor = ColorChnIndLinkKeys(130)
      CI_132.BackColor = ColorChnIndLinkKeys(131)
      CI_133.BackColor = ColorChnIndLinkKeys(132)
      CI_134.BackColor = ColorChnIndLinkKeys(133)
      CI_135.BackColor = ColorChnIndLinkKeys(134)
      CI_136.BackColor = ColorChnIndLinkKeys(135)
      CI_137.BackColor = ColorChnIndLinkKeys(136)
      CI_138.BackColor = ColorChnIndLinkKeys(137)
      CI_139.BackColor = ColorChnIndLinkKeys(138)
      CI_140.BackColor = ColorChnIndLinkKeys(139)

      CI_141.BackColor = ColorChnIndLinkKeys(140)
      CI_142.BackColor = ColorChnIndLinkKeys(141)
      CI_143.BackColor = ColorChnIndLinkKeys(142)
      CI_144.BackColor = ColorChnIndLinkKeys(143)
      CI_145.BackColor = ColorChnIndLinkKeys(144)
      CI_146.BackColor = ColorChnIndLinkKeys(145)
      CI_147.BackColor = ColorChnIndLinkKeys(146)
      CI_148.BackColor = ColorChnIndLinkKeys(147)
      CI_149.BackColor = ColorChnIndLinkKeys(148)
      CI_150.BackColor = ColorChnIndLinkKeys(149)

      CI_151.BackColor = ColorChnIndLinkKeys(150)
      CI_152.BackColor = ColorChnIndLinkKeys(151)
      CI_153.BackColor = ColorChnIndLinkKeys(152)
      CI_154.BackColor = ColorChnIndLinkKeys(153)
      CI_155.BackColor = ColorChnIndLinkKeys(154)
      CI_156.BackColor = ColorChnIndLinkKeys(155)
      CI_157.BackColor = ColorChnIndLinkKeys(156)
      CI_158.BackColor = ColorChnIndLinkKeys(157)
      CI_159.BackColor = ColorChnIndLinkKeys(158)
      CI_160.BackColor = ColorChnIndLinkKeys(159)

      CI_161.BackColor = ColorChnIndLinkKeys(160)
      CI_162.BackColor = ColorChnIndLinkKeys(161)
      CI_163.BackColor = ColorChnIndLinkKeys(162)
      CI_164.BackColor = ColorChnIndLinkKeys(163)
      CI_165.BackColor = ColorChnIndLinkKeys(164)
      CI_166.BackColor = ColorChnIndLinkKeys(165)
      CI_167.BackColor = ColorChnIndLinkKeys(166)
      CI_168.BackColor = ColorChnIndLinkKeys(167)
      CI_169.BackColor = ColorChnIndLinkKeys(168)
      CI_170.BackColor = ColorChnIndLinkKeys(169)

      CI_171.BackColor = ColorChnIndLinkKeys(170)
      CI_172.BackColor = ColorChnIndLinkKeys(171)
      CI_173.BackColor = ColorChnIndLinkKeys(172)
      CI_174.BackColor = ColorChnIndLinkKeys(173)
      CI_175.BackColor = ColorChnIndLinkKeys(174)
      CI_176.BackColor = ColorChnIndLinkKeys(175)
      CI_177.BackColor = ColorChnIndLinkKeys(176)
      CI_178.BackColor = ColorChnIndLinkKeys(177)
      CI_179.BackColor = ColorChnIndLinkKeys(178)
      CI_180.BackColor = ColorChnIndLinkKeys(179)

      CI_181.BackColor = ColorChnIndLinkKeys(180)
      CI_182.BackColor = ColorChnIndLinkKeys(181)
      CI_183.BackColor = ColorChnIndLinkKeys(182)
      CI_184.BackColor = ColorChnIndLinkKeys(183)
      CI_185.BackColor = ColorChnIndLinkKeys(184)
      CI_186.BackColor = ColorChnIndLinkKeys(185)
      CI_187.BackColor = ColorChnIndLinkKeys(186)
      CI_188.BackColor = ColorChnIndLinkKeys(187)
      CI_189.BackColor = ColorChnIndLinkKeys(188)
      CI_190.BackColor = ColorChnIndLinkKeys(189)

      CI_191.BackColor = ColorChnIndLinkKeys(190)
      CI_192.BackColor = ColorChnIndLinkKeys(191)
      CI_193.BackColor = ColorChnIndLinkKeys(192)
      CI_194.BackColor = ColorChnIndLinkKeys(193)
      CI_195.BackColor = ColorChnIndLinkKeys(194)
      CI_196.BackColor = ColorChnIndLinkKeys(195)
      CI_197.BackColor = ColorChnIndLinkKeys(196)
      CI_198.BackColor = ColorChnIndLinkKeys(197)
      CI_199.BackColor = ColorChnIndLinkKeys(198)
      CI_200.BackColor = ColorChnIndLinkKeys(199)
   End Sub

   
   ''' <summary>
   ''' Reads the channel from the sender's Text rather than from a fixed control, so it works for
   ''' whichever channel button raised it; Text "50" gives index 49.
   ''' </summary>
   Private Sub CI_50_Click(sender As Object, e As System.EventArgs)
      Dim crNumChnInd As Integer
      crNumChnInd = CInt(CType(sender, Button).Text) - 1
      ' Starts a fresh result list of one element: the first matching key fills element 0 and each
      ' later match grows the array by one, so when no key matches it still holds one default
      ' element.
      ReDim arrAllKeyChanInd(0)
      Dim TekSelectKey As String = ""

      ' Kept as the 1-based number; the unlink body refreshes this channel's key list only when
      ' the value is above 0.
      lastNumChnIndClickMouse = crNumChnInd + 1

      ' A selected button falls back to the linked color when ISChnIndLinkKeys marks the channel
      ' linked, otherwise to the off color; any other color becomes selected. The array is updated
      ' together with the button so a later ShowKeyLinkChnInd repaints the same state.
      If CType(sender, Button).BackColor = colorSel Then
         If ISChnIndLinkKeys(crNumChnInd) = True Then
            CType(sender, Button).BackColor = colorSelChnIndOfKeys
            ColorChnIndLinkKeys(crNumChnInd) = colorSelChnIndOfKeys
         Else
            CType(sender, Button).BackColor = colorOff
            ColorChnIndLinkKeys(crNumChnInd) = colorOff
         End If
      Else
         CType(sender, Button).BackColor = colorSel
         ColorChnIndLinkKeys(crNumChnInd) = colorSel
      End If

      ' Rebuilds this channel's key list from every listKey entry; position i in listKey must
      ' correspond to arrKeysMask(i), since the mask is taken by the same index.
      listKeyOfChnInd.Items.Clear()
      For i As Integer = 0 To listKey.Items.Count - 1
         Dim crNumDev1, FIO As String
         Dim tekPosKeyF1, tekPosKeyF2 As Integer
         Dim Str1 As String
         Dim tekMaskCrKey As String = ""
         Str1 = CStr(listKey.Items(i))
         crNumDev1 = ""
         tekPosKeyF1 = InStr(Str1, ",", CompareMethod.Binary)
         tekPosKeyF2 = InStr(tekPosKeyF1 + 1, Str1, ",", CompareMethod.Binary)

         ' Items with no comma are skipped.
         If tekPosKeyF1 > 0 Then
            ' For the item "001, AB12, Name" the commas sit at positions 4 and 10, so the ID is
            ' Mid from 6 for 10-4-2 = 4 characters, "AB12", and the name is Mid from 12 for
            ' 15-10-1 = 4 characters, "Name"; both offsets skip the space after each comma.
            crNumDev1 = Mid(CStr(listKey.Items(i)), tekPosKeyF1 + 2, tekPosKeyF2 - tekPosKeyF1 - 2)
            tekMaskCrKey = arrKeysMask(i)
            FIO = Mid(CStr(listKey.Items(i)), tekPosKeyF2 + 2, Str1.Length - tekPosKeyF2 - 1)
            ' The test gets the channel's 0-based index and the trimmed mask stored for this key.
            If IsDevLinckPoo(CType(sender, Button).Text - 1, Trim(tekMaskCrKey)) = True Then
               ' Keeps the first five characters, the key number with its ", ", then appends the
               ' ID and name.
               listKeyOfChnInd.Items.Add(Mid(CStr(listKey.Items(i)), 1, 5) + crNumDev1 + ", " + FIO)
               If listKeyOfChnInd.Items.Count > 1 Then
                  ReDim Preserve arrAllKeyChanInd(arrAllKeyChanInd.Length)
               End If
               ' indxKey records the key's position in listKey; numKey is read from the first four
               ' characters of the item.
               arrAllKeyChanInd(arrAllKeyChanInd.Length - 1).indxKey = i
               arrAllKeyChanInd(arrAllKeyChanInd.Length - 1).numKey = CInt(Mid(CStr(listKey.Items(i)), 1, 4))
               arrAllKeyChanInd(arrAllKeyChanInd.Length - 1).keyID = crNumDev1
               arrAllKeyChanInd(arrAllKeyChanInd.Length - 1).FIO = FIO
            End If

         End If
      Next
   End Sub

   ''' <summary>
   ''' Applies every channel currently painted colorSel to the key selected in listKey through
   ''' ChangeMaskKey with False, then marks those channels off and not linked. Does nothing while
   ''' MainPanelForKeys is disabled.
   ''' </summary>
   Private Sub BtnUnlinkKeyGraf_Body()
      Dim j As Integer
      Dim tekSelectKey As String = ""
      Dim tekInp As String = ""
      Dim tekSelect As UInt32 = 0
      Dim tekNumDevForCrKey As String = ""

      If MainPanelForKeys.Enabled = False Then
         Return
      End If

      ' Starts from the mask stored for the selected key; each ChangeMaskKey call returns the
      ' updated mask, which feeds the next call, so all selected channels accumulate into one
      ' result.
      tekSelectKey = Trim(GetMaskaKey_OfIndex(listKey.SelectedIndex))

      For j = 0 To 199
         tekInp = CStr(j + 1)
         If ColorChnIndLinkKeys(j) = colorSel Then

            ' ChangeMaskKey gets the 1-based channel number, so index j = 0 passes 1.
            tekSelectKey = ChangeMaskKey(CInt(tekInp), tekSelectKey, False)
            ColorChnIndLinkKeys(j) = colorOff
            ISChnIndLinkKeys(j) = False
         End If
      Next

      ' Repainting happens before the configuration lookup, so the buttons change even if the
      ' lookup below finds no entry.
      ShowKeyLinkChnInd()

      ' The first three characters of the selected item are compared as text with numKey, and the
      ' loop stops at the first matching entry.
      tekNumDevForCrKey = Mid(Trim(CStr(listKey.SelectedItem)), 1, 3) ' определяем номер устройства, к которого привязана ключ
      Dim NumElmTM As Integer = -1
      For kk = 0 To PrjConstants.configDateDevice.sectionTM.Length - 1
         If PrjConstants.configDateDevice.sectionTM(kk).numKey = tekNumDevForCrKey Then
            NumElmTM = kk
            Exit For
         End If
      Next
      ' With no matching entry the new mask is neither stored nor shown, though colors and link
      ' flags were already changed above.
      If NumElmTM = -1 Then
         Return
      End If
      ' The mask goes to both the configuration entry and arrKeysMask at the selected index, so a
      ' later channel click reads the new mask.
      PrjConstants.configDateDevice.sectionTM(NumElmTM).maskZon200bit = tekSelectKey
      arrKeysMask(listKey.SelectedIndex) = tekSelectKey

      ' Rebuilds the item as "number, keyID, FIO", the form the channel click handler parses.
      listKey.Items(listKey.SelectedIndex) = tekNumDevForCrKey & ", " & PrjConstants.configDateDevice.sectionTM(NumElmTM).keyID & ", " & PrjConstants.configDateDevice.sectionTM(NumElmTM).FIO

      listKey.Refresh()

      ' Passes the last clicked 1-based channel to RefreshWinKeyOfChInd; nothing is refreshed
      ' before any channel has been clicked.
      If lastNumChnIndClickMouse > 0 Then
         RefreshWinKeyOfChInd(lastNumChnIndClickMouse)
      End If
   End Sub


   Private Sub BtnUnlinkKeyGraf_Click(sender As Object, e As EventArgs)
      BtnUnlinkKeyGraf_Body()
   End Sub

   ''' <summary>
   ''' Counterpart of the unlink body: each selected channel goes through ChangeMaskKey with True,
   ''' is painted with the linked color and is marked linked in ISChnIndLinkKeys.
   ''' </summary>
   Private Sub BtnLinkKeyGraf_Body()
      Dim j As Integer
      Dim tekSelectKey As String = ""
      Dim tekInp As String = ""
      Dim tekNumDevForCrKey As String = ""

      If MainPanelForKeys.Enabled = False Then
         Return
      End If

      tekSelectKey = Trim(GetMaskaKey_OfIndex(listKey.SelectedIndex))

      For j = 0 To 199
         tekInp = CStr(j + 1)
         If ColorChnIndLinkKeys(j) = colorSel Then

            tekSelectKey = ChangeMaskKey(CInt(tekInp), tekSelectKey, True)

            ColorChnIndLinkKeys(j) = colorSelChnIndOfKeys
            ISChnIndLinkKeys(j) = True
         End If
      Next
      ShowKeyLinkChnInd()

      tekNumDevForCrKey = Mid(Trim(CStr(listKey.SelectedItem)), 1, 3) 'определяем номер устройства, к которого привязана ключ
      Dim NumElmTM As Integer = -1
      ' With no Exit For, this loop keeps the last entry whose numKey matches, whereas the unlink
      ' body keeps the first; the two differ only when numKey values repeat.
      For kk = 0 To PrjConstants.configDateDevice.sectionTM.Length - 1
         If PrjConstants.configDateDevice.sectionTM(kk).numKey = tekNumDevForCrKey Then
            NumElmTM = kk
         End If
      Next
      If NumElmTM = -1 Then
         Return
      End If
      PrjConstants.configDateDevice.sectionTM(NumElmTM).maskZon200bit = tekSelectKey
      arrKeysMask(listKey.SelectedIndex) = tekSelectKey

      ' Rewrites the item in the same "number, keyID, FIO" form; unlike the unlink body it
      ' refreshes neither listKey nor the last clicked channel's key list.
      listKey.Items(listKey.SelectedIndex) = tekNumDevForCrKey & ", " & PrjConstants.configDateDevice.sectionTM(NumElmTM).keyID & ", " & PrjConstants.configDateDevice.sectionTM(NumElmTM).FIO

   End Sub

   Private Sub BtnLinkKeyGraf_Click(sender As Object, e As EventArgs)
      BtnLinkKeyGraf_Body()
   End Sub

   ''' <summary>
   ''' Shows the fAbout form modally; the handler returns once it is closed.
   ''' </summary>
   Private Sub AboutPRO_Click(sender As Object, e As EventArgs)
      Dim f1 As New fAbout()

      f1.ShowDialog()
   End Sub

   ''' <summary>
   ''' Maps a device address and zone number to a 1-based channel number, or -1 when none of the 200
   ''' channel entries has both. Zones are stored as "Z" plus two digits, so a one-character zone is
   ''' padded: "5" becomes "Z05", while "12" becomes "Z12".
   ''' </summary>
   Public Function GetChnIndOfDevAndZone(adrDev As String, nZone As String) As Integer
      If Trim(nZone).Length = 1 Then
         nZone = "Z0" & nZone
      Else
         nZone = "Z" & nZone
      End If

      For tt = 0 To 199
         ' And does not short-circuit, so both fields are compared on every entry; a match at
         ' index tt returns tt + 1.
         If PrjConstants.configDateDevice.sectionChInd(tt).adrDev = adrDev And PrjConstants.configDateDevice.sectionChInd(tt).adrZone = nZone Then
            Return tt + 1
         End If
      Next

      Return -1 'не найден ни один канал индикации
   End Function

   Private Sub BtnUnpinAllZones_Click(sender As Object, e As EventArgs)
      BtnUnpinAllZones_()
   End Sub

   ''' <summary>
   ''' After a Yes/No prompt, unlinks every indication channel of the device selected in
   ''' listAdrTypDevMask from its zone, clears those channel entries and redraws the panels. Returns
   ''' without change when the list is empty, sectionChInd is Nothing or no device is selected.
   ''' </summary>
   Private Sub BtnUnpinAllZones_()
      Dim adrDev As String = ""
      Dim tmpAdrDev As String = ""
      Dim curNumAdr As Integer = 0
      Dim curAdrZone As String = ""
      Dim numCurZone As Integer = 0

      If listAdrTypDevMask.Items.Count > 0 And PrjConstants.configDateDevice.sectionChInd IsNot Nothing Then
         curNumAdr = listAdrTypDevMask.SelectedIndex
         If curNumAdr <= -1 Then
            Return
         End If
         ' The first two characters of the selected item are the device address; channel entries
         ' store it with a "D" prefix, so "03" matches adrDev "D03".
         tmpAdrDev = Mid(Trim(CStr(listAdrTypDevMask.Items(curNumAdr))), 1, 2)
         ' Collects every zone index whose zoneLinkChnInd entry is not -1 for the warning; with
         ' zones 3 and 7 linked this builds ",3,7", and the Mid below drops the leading comma to
         ' give "3,7".
         For i = 0 To maxNumZone - 1
            If zoneLinkChnInd(i) <> -1 Then
               adrDev = adrDev + "," + CStr(i)
            End If
         Next
         If adrDev.Length > 0 Then
            adrDev = Mid(adrDev, 2)
         End If
         ' The prompt warns that all indication channels will be unlinked from the listed zone
         ' numbers and asks whether to continue; No leaves everything unchanged.
         Dim code1 = MsgBox(" Внимание! Все каналы индикации будут отвязаны от зон прибора с номерами: " + adrDev + ". Продолжить?", MsgBoxStyle.YesNo, "")
         If code1 = vbNo Then
            Return
         End If

         For i = 0 To 199
            If PrjConstants.configDateDevice.sectionChInd(i).adrDev = "D" + CStr(tmpAdrDev) Then
               ' Characters 2 and 3 of adrZone are the two digits written in the "Z" form that
               ' GetChnIndOfDevAndZone searches for, so "Z05" yields 5; a value not in that form
               ' makes CInt throw.
               curAdrZone = Mid(Trim(PrjConstants.configDateDevice.sectionChInd(i).adrZone), 2, 2)
               numCurZone = CInt(curAdrZone)
               ' The zone currently open in channelCurrent is recolored with the third argument
               ' True, every other zone with False.
               If PrjConstants.channelCurrent.numZone = numCurZone Then
                  SetNewBackColorZone(numCurZone, colorZoneFree, True)
               Else
                  SetNewBackColorZone(numCurZone, colorZoneFree, False)
               End If
               ' Frees both sides of the link: the channel flag, and the zone's slot, set to -1,
               ' the same value the warning text treats as unlinked.
               arrChannelIndication(i) = False
               zoneLinkChnInd(numCurZone) = -1

               SetToolTipZoneFree(numCurZone)

               ' Recolors the zone once more with False after its tooltip is reset, whatever the
               ' earlier call passed.
               SetNewBackColorZone(numCurZone, colorZoneFree, False)
            End If
         Next
         For i = 0 To 199 ' очищаем  все окна с зонами и каналами индикации выбранного устройства
            If PrjConstants.configDateDevice.sectionChInd(i).adrDev = "D" + CStr(tmpAdrDev) Then
               ' Clearing runs in a second pass, after the first has read each adrZone to find its
               ' zone; emptied entries no longer match this device in GetChnIndOfDevAndZone.
               PrjConstants.configDateDevice.sectionChInd(i).adrDev = ""
               PrjConstants.configDateDevice.sectionChInd(i).adrZone = ""
            End If
         Next

         ' The panels are redrawn once all entries are cleared, and only then does the completion
         ' message appear.
         ShowActualInfPanels()
         ShowActualInfPanelsAdd1()
         MsgBox("Операция завершена.")
      End If
   End Sub


End Class
