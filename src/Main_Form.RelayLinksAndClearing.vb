' Manages the tab that links channel indicators to control channels, plus the routines that reset
' the form's tabs. The 200 buttons CI_1_ to CI_200_ mirror two shared 200-entry arrays:
' ColorChnIndLinkChComm holds each button's colour and ISChnIndLinkChComm records whether the
' indicator is already linked. A click toggles a button into or out of the colorSel selection. The
' link and unlink handlers turn every selected indicator into a bit change on the mask of the
' control channel chosen in listboxFixedCC, store that mask in arrRelayModul_SwitchChans, and
' redraw the buttons. The Clear routines empty lists, reset controls and arrays, and are chained
' by ClearAllTabsProgram.
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form


#Region "Собираем таб Связь канального индикатора с командами управления"
    ''' <summary>
    ''' Copies the 200 colours from ColorChnIndLinkChComm onto buttons CI_1_ to CI_200_. Button n
    ''' takes entry n - 1, so CI_37_ shows ColorChnIndLinkChComm(36). Callers update the array first
    ''' and then call this to redraw the whole grid at once.
    ''' </summary>
    Public Sub ShowChCommLinkChnInd() 'Показывает какие каналы и индикаторы связаны с какими каналами управления
        CI_1_.BackColor = ColorChnIndLinkChComm(0)
        CI_2_.BackColor = ColorChnIndLinkChComm(1)
        CI_3_.BackColor = ColorChnIndLinkChComm(2)
        CI_4_.BackColor = ColorChnIndLinkChComm(3)
        CI_5_.BackColor = ColorChnIndLinkChComm(4)
        CI_6_.BackColor = ColorChnIndLinkChComm(5)
        CI_7_.BackColor = ColorChnIndLinkChComm(6)
        CI_8_.BackColor = ColorChnIndLinkChComm(7)
        CI_9_.BackColor = ColorChnIndLinkChComm(8)
        CI_10_.BackColor = ColorChnIndLinkChComm(9)

        CI_11_.BackColor = ColorChnIndLinkChComm(10)
        CI_12_.BackColor = ColorChnIndLinkChComm(11)
        CI_13_.BackColor = ColorChnIndLinkChComm(12)
        CI_14_.BackColor = ColorChnIndLinkChComm(13)
        CI_15_.BackColor = ColorChnIndLinkChComm(14)
        CI_16_.BackColor = ColorChnIndLinkChComm(15)
        CI_17_.BackColor = ColorChnIndLinkChComm(16)
        CI_18_.BackColor = ColorChnIndLinkChComm(17)
        CI_19_.BackColor = ColorChnIndLinkChComm(18)
        CI_20_.BackColor = ColorChnIndLinkChComm(19)

        CI_21_.BackColor = ColorChnIndLinkChComm(20)
        CI_22_.BackColor = ColorChnIndLinkChComm(21)
        CI_23_.BackColor = ColorChnIndLinkChComm(22)
        CI_24_.BackColor = ColorChnIndLinkChComm(23)
        CI_25_.BackColor = ColorChnIndLinkChComm(24)
        CI_26_.BackColor = ColorChnIndLinkChComm(25)
        CI_27_.BackColor = ColorChnIndLinkChComm(26)
        CI_28_.BackColor = ColorChnIndLinkChComm(27)
        CI_29_.BackColor = ColorChnIndLinkChComm(28)
        CI_30_.BackColor = ColorChnIndLinkChComm(29)

        CI_31_.BackColor = ColorChnIndLinkChComm(30)
        CI_32_.BackColor = ColorChnIndLinkChComm(31)
        CI_33_.BackColor = ColorChnIndLinkChComm(32)
        CI_34_.BackColor = ColorChnIndLinkChComm(33)
        CI_35_.BackColor = ColorChnIndLinkChComm(34)
        CI_36_.BackColor = ColorChnIndLinkChComm(35)
        CI_37_.BackColor = ColorChnIndLinkChComm(36)
        CI_38_.BackColor = ColorChnIndLinkChComm(37)
        CI_39_.BackColor = ColorChnIndLinkChComm(38)
        CI_40_.BackColor = ColorChnIndLinkChComm(39)

        CI_41_.BackColor = ColorChnIndLinkChComm(40)
        CI_42_.BackColor = ColorChnIndLinkChComm(41)
        CI_43_.BackColor = ColorChnIndLinkChComm(42)
        CI_44_.BackColor = ColorChnIndLinkChComm(43)
        CI_45_.BackColor = ColorChnIndLinkChComm(44)
        CI_46_.BackColor = ColorChnIndLinkChComm(45)
        CI_47_.BackColor = ColorChnIndLinkChComm(46)
        CI_48_.BackColor = ColorChnIndLinkChComm(47)
        CI_49_.BackColor = ColorChnIndLinkChComm(48)
        CI_50_.BackColor = ColorChnIndLinkChComm(49)

        CI_51_.BackColor = ColorChnIndLinkChComm(50)
        CI_52_.BackColor = ColorChnIndLinkChComm(51)
        CI_53_.BackColor = ColorChnIndLinkChComm(52)
        CI_54_.BackColor = ColorChnIndLinkChComm(53)
        CI_55_.BackColor = ColorChnIndLinkChComm(54)
        CI_56_.BackColor = ColorChnIndLinkChComm(55)
        CI_57_.BackColor = ColorChnIndLinkChComm(56)
        CI_58_.BackColor = ColorChnIndLinkChComm(57)
        CI_59_.BackColor = ColorChnIndLinkChComm(58)
        CI_60_.BackColor = ColorChnIndLinkChComm(59)

        CI_61_.BackColor = ColorChnIndLinkChComm(60)
        CI_62_.BackColor = ColorChnIndLinkChComm(61)
        CI_63_.BackColor = ColorChnIndLinkChComm(62)
        CI_64_.BackColor = ColorChnIndLinkChComm(63)
        CI_65_.BackColor = ColorChnIndLinkChComm(64)
        CI_66_.BackColor = ColorChnIndLinkChComm(65)
        CI_67_.BackColor = ColorChnIndLinkChComm(66)
        CI_68_.BackColor = ColorChnIndLinkChComm(67)
        CI_69_.BackColor = ColorChnIndLinkChComm(68)
        CI_70_.BackColor = ColorChnIndLinkChComm(69)

        CI_71_.BackColor = ColorChnIndLinkChComm(70)
        CI_72_.BackColor = ColorChnIndLinkChComm(71)
        CI_73_.BackColor = ColorChnIndLinkChComm(72)
        CI_74_.BackColor = ColorChnIndLinkChComm(73)
        CI_75_.BackColor = ColorChnIndLinkChComm(74)
        CI_76_.BackColor = ColorChnIndLinkChComm(75)
        CI_77_.BackColor = ColorChnIndLinkChComm(76)
        CI_78_.BackColor = ColorChnIndLinkChComm(77)
        CI_79_.BackColor = ColorChnIndLinkChComm(78)
        CI_80_.BackColor = ColorChnIndLinkChComm(79)

        CI_81_.BackColor = ColorChnIndLinkChComm(80)
        CI_82_.BackColor = ColorChnIndLinkChComm(81)
        CI_83_.BackColor = ColorChnIndLinkChComm(82)
        CI_84_.BackColor = ColorChnIndLinkChComm(83)
        CI_85_.BackColor = ColorChnIndLinkChComm(84)
        CI_86_.BackColor = ColorChnIndLinkChComm(85)
        CI_87_.BackColor = ColorChnIndLinkChComm(86)
        CI_88_.BackColor = ColorChnIndLinkChComm(87)
        CI_89_.BackColor = ColorChnIndLinkChComm(88)
        CI_90_.BackColor = ColorChnIndLinkChComm(89)

        CI_91_.BackColor = ColorChnIndLinkChComm(90)
        CI_92_.BackColor = ColorChnIndLinkChComm(91)
        CI_93_.BackColor = ColorChnIndLinkChComm(92)
        CI_94_.BackColor = ColorChnIndLinkChComm(93)
        CI_95_.BackColor = ColorChnIndLinkChComm(94)
        CI_96_.BackColor = ColorChnIndLinkChComm(95)
        CI_97_.BackColor = ColorChnIndLinkChComm(96)
        CI_98_.BackColor = ColorChnIndLinkChComm(97)
        CI_99_.BackColor = ColorChnIndLinkChComm(98)
        CI_100_.BackColor = ColorChnIndLinkChComm(99)

        CI_101_.BackColor = ColorChnIndLinkChComm(100)
        CI_102_.BackColor = ColorChnIndLinkChComm(101)
        CI_103_.BackColor = ColorChnIndLinkChComm(102)
        CI_104_.BackColor = ColorChnIndLinkChComm(103)
        CI_105_.BackColor = ColorChnIndLinkChComm(104)
        CI_106_.BackColor = ColorChnIndLinkChComm(105)
        CI_107_.BackColor = ColorChnIndLinkChComm(106)
        CI_108_.BackColor = ColorChnIndLinkChComm(107)
        CI_109_.BackColor = ColorChnIndLinkChComm(108)
        CI_110_.BackColor = ColorChnIndLinkChComm(109)

        CI_111_.BackColor = ColorChnIndLinkChComm(110)
        CI_112_.BackColor = ColorChnIndLinkChComm(111)
        CI_113_.BackColor = ColorChnIndLinkChComm(112)
        CI_114_.BackColor = ColorChnIndLinkChComm(113)
        CI_115_.BackColor = ColorChnIndLinkChComm(114)
        CI_116_.BackColor = ColorChnIndLinkChComm(115)
        CI_117_.BackColor = ColorChnIndLinkChComm(116)
        CI_118_.BackColor = ColorChnIndLinkChComm(117)
        CI_119_.BackColor = ColorChnIndLinkChComm(118)
        CI_120_.BackColor = ColorChnIndLinkChComm(119)

        CI_121_.BackColor = ColorChnIndLinkChComm(120)
        CI_122_.BackColor = ColorChnIndLinkChComm(121)
        CI_123_.BackColor = ColorChnIndLinkChComm(122)
        CI_124_.BackColor = ColorChnIndLinkChComm(123)
        CI_125_.BackColor = ColorChnIndLinkChComm(124)
        CI_126_.BackColor = ColorChnIndLinkChComm(125)
        CI_127_.BackColor = ColorChnIndLinkChComm(126)
        CI_128_.BackColor = ColorChnIndLinkChComm(127)
        CI_129_.BackColor = ColorChnIndLinkChComm(128)
        CI_130_.BackColor = ColorChnIndLinkChComm(129)

        CI_131_.BackColor = ColorChnIndLinkChComm(130)
        CI_132_.BackColor = ColorChnIndLinkChComm(131)
        CI_133_.BackColor = ColorChnIndLinkChComm(132)
        CI_134_.BackColor = ColorChnIndLinkChComm(133)
        CI_135_.BackColor = ColorChnIndLinkChComm(134)
        CI_136_.BackColor = ColorChnIndLinkChComm(135)
        CI_137_.BackColor = ColorChnIndLinkChComm(136)
        CI_138_.BackColor = ColorChnIndLinkChComm(137)
        CI_139_.BackColor = ColorChnIndLinkChComm(138)
        CI_140_.BackColor = ColorChnIndLinkChComm(139)

        CI_141_.BackColor = ColorChnIndLinkChComm(140)
        CI_142_.BackColor = ColorChnIndLinkChComm(141)
        CI_143_.BackColor = ColorChnIndLinkChComm(142)
        CI_144_.BackColor = ColorChnIndLinkChComm(143)
        CI_145_.BackColor = ColorChnIndLinkChComm(144)
        CI_146_.BackColor = ColorChnIndLinkChComm(145)
        CI_147_.BackColor = ColorChnIndLinkChComm(146)
        CI_148_.BackColor = ColorChnIndLinkChComm(147)
        CI_149_.BackColor = ColorChnIndLinkChComm(148)
        CI_150_.BackColor = ColorChnIndLinkChComm(149)

        CI_151_.BackColor = ColorChnIndLinkChComm(150)
        CI_152_.BackColor = ColorChnIndLinkChComm(151)
        CI_153_.BackColor = ColorChnIndLinkChComm(152)
        CI_154_.BackColor = ColorChnIndLinkChComm(153)
        CI_155_.BackColor = ColorChnIndLinkChComm(154)
        CI_156_.BackColor = ColorChnIndLinkChComm(155)
        CI_157_.BackColor = ColorChnIndLinkChComm(156)
        CI_158_.BackColor = ColorChnIndLinkChComm(157)
        CI_159_.BackColor = ColorChnIndLinkChComm(158)
        CI_160_.BackColor = ColorChnIndLinkChComm(159)

        CI_161_.BackColor = ColorChnIndLinkChComm(160)
        CI_162_.BackColor = ColorChnIndLinkChComm(161)
        CI_163_.BackColor = ColorChnIndLinkChComm(162)
        CI_164_.BackColor = ColorChnIndLinkChComm(163)
        CI_165_.BackColor = ColorChnIndLinkChComm(164)
        CI_166_.BackColor = ColorChnIndLinkChComm(165)
        CI_167_.BackColor = ColorChnIndLinkChComm(166)
        CI_168_.BackColor = ColorChnIndLinkChComm(167)
        CI_169_.BackColor = ColorChnIndLinkChComm(168)
        CI_170_.BackColor = ColorChnIndLinkChComm(169)

        CI_171_.BackColor = ColorChnIndLinkChComm(170)
        CI_172_.BackColor = ColorChnIndLinkChComm(171)
        CI_173_.BackColor = ColorChnIndLinkChComm(172)
        CI_174_.BackColor = ColorChnIndLinkChComm(173)
        CI_175_.BackColor = ColorChnIndLinkChComm(174)
        CI_176_.BackColor = ColorChnIndLinkChComm(175)
        CI_177_.BackColor = ColorChnIndLinkChComm(176)
        CI_178_.BackColor = ColorChnIndLinkChComm(177)
        CI_179_.BackColor = ColorChnIndLinkChComm(178)
        CI_180_.BackColor = ColorChnIndLinkChComm(179)

        CI_181_.BackColor = ColorChnIndLinkChComm(180)
        CI_182_.BackColor = ColorChnIndLinkChComm(181)
        CI_183_.BackColor = ColorChnIndLinkChComm(182)
        CI_184_.BackColor = ColorChnIndLinkChComm(183)
        CI_185_.BackColor = ColorChnIndLinkChComm(184)
        CI_186_.BackColor = ColorChnIndLinkChComm(185)
        CI_187_.BackColor = ColorChnIndLinkChComm(186)
        CI_188_.BackColor = ColorChnIndLinkChComm(187)
        CI_189_.BackColor = ColorChnIndLinkChComm(188)
        CI_190_.BackColor = ColorChnIndLinkChComm(189)

        CI_191_.BackColor = ColorChnIndLinkChComm(190)
        CI_192_.BackColor = ColorChnIndLinkChComm(191)
        CI_193_.BackColor = ColorChnIndLinkChComm(192)
        CI_194_.BackColor = ColorChnIndLinkChComm(193)
        CI_195_.BackColor = ColorChnIndLinkChComm(194)
        CI_196_.BackColor = ColorChnIndLinkChComm(195)
        CI_197_.BackColor = ColorChnIndLinkChComm(196)
        CI_198_.BackColor = ColorChnIndLinkChComm(197)
        CI_199_.BackColor = ColorChnIndLinkChComm(198)
        CI_200_.BackColor = ColorChnIndLinkChComm(199)

    End Sub

    ''' <summary>
    ''' One handler serves all 200 CI_n_ buttons. It identifies the clicked button by its caption,
    ''' not by its control name, so each button's Text must hold its 1-based number.
    ''' </summary>
    Private Sub ClickOfChComm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
     CI_1_.Click, CI_2_.Click, CI_3_.Click, CI_4_.Click, CI_5_.Click, CI_6_.Click, CI_7_.Click, CI_8_.Click, _
      CI_9_.Click, CI_10_.Click, CI_11_.Click, CI_12_.Click, CI_13_.Click, CI_14_.Click, CI_15_.Click, _
      CI_16_.Click, CI_17_.Click, CI_18_.Click, CI_19_.Click, CI_20_.Click, CI_21_.Click, CI_22_.Click, _
      CI_23_.Click, CI_24_.Click, CI_25_.Click, CI_26_.Click, CI_27_.Click, CI_28_.Click, CI_29_.Click, _
      CI_30_.Click, CI_31_.Click, CI_32_.Click, CI_33_.Click, CI_34_.Click, CI_35_.Click, CI_36_.Click, _
      CI_37_.Click, CI_38_.Click, CI_39_.Click, CI_40_.Click, CI_41_.Click, CI_42_.Click, CI_43_.Click, _
      CI_44_.Click, CI_45_.Click, CI_46_.Click, CI_47_.Click, CI_48_.Click, CI_49_.Click, CI_50_.Click, _
      CI_51_.Click, CI_52_.Click, CI_53_.Click, CI_54_.Click, CI_55_.Click, CI_56_.Click, CI_57_.Click, _
      CI_58_.Click, CI_59_.Click, CI_60_.Click, CI_61_.Click, CI_62_.Click, CI_63_.Click, CI_64_.Click, _
      CI_65_.Click, CI_66_.Click, CI_67_.Click, CI_68_.Click, CI_69_.Click, CI_70_.Click, CI_71_.Click, _
      CI_72_.Click, CI_73_.Click, CI_74_.Click, CI_75_.Click, CI_76_.Click, CI_77_.Click, CI_78_.Click, _
      CI_79_.Click, CI_80_.Click, CI_81_.Click, CI_82_.Click, CI_83_.Click, CI_84_.Click, CI_85_.Click, _
      CI_86_.Click, CI_87_.Click, CI_88_.Click, CI_89_.Click, CI_90_.Click, CI_91_.Click, CI_92_.Click, _
      CI_93_.Click, CI_94_.Click, CI_95_.Click, CI_96_.Click, CI_97_.Click, CI_98_.Click, CI_99_.Click, _
     CI_100_.Click, _
      CI_101_.Click, CI_102_.Click, CI_103_.Click, CI_104_.Click, CI_105_.Click, CI_106_.Click, CI_107_.Click, _
      CI_108_.Click, CI_109_.Click, CI_110_.Click, CI_111_.Click, CI_112_.Click, CI_113_.Click, CI_114_.Click, CI_115_.Click, CI_116_.Click, CI_117_.Click, _
      CI_118_.Click, CI_119_.Click, CI_120_.Click, CI_121_.Click, CI_122_.Click, CI_123_.Click, CI_124_.Click, _
      CI_125_.Click, CI_126_.Click, CI_127_.Click, CI_128_.Click, CI_129_.Click, CI_130_.Click, CI_131_.Click, _
      CI_132_.Click, CI_133_.Click, CI_134_.Click, CI_135_.Click, CI_136_.Click, CI_137_.Click, CI_138_.Click, _
      CI_139_.Click, CI_140_.Click, CI_141_.Click, CI_142_.Click, CI_143_.Click, CI_144_.Click, CI_145_.Click, _
      CI_146_.Click, CI_147_.Click, CI_148_.Click, CI_149_.Click, CI_150_.Click, _
      CI_151_.Click, CI_152_.Click, CI_153_.Click, CI_154_.Click, CI_155_.Click, CI_156_.Click, _
      CI_157_.Click, CI_158_.Click, CI_159_.Click, CI_160_.Click, CI_161_.Click, CI_162_.Click, CI_163_.Click, _
      CI_164_.Click, CI_165_.Click, CI_166_.Click, CI_167_.Click, CI_168_.Click, CI_169_.Click, CI_170_.Click, _
      CI_171_.Click, CI_172_.Click, CI_173_.Click, CI_174_.Click, CI_175_.Click, CI_176_.Click, CI_177_.Click, _
      CI_178_.Click, CI_179_.Click, CI_180_.Click, CI_181_.Click, CI_182_.Click, CI_183_.Click, CI_184_.Click, _
      CI_185_.Click, CI_186_.Click, CI_187_.Click, CI_188_.Click, CI_189_.Click, CI_190_.Click, CI_191_.Click, _
      CI_192_.Click, CI_193_.Click, CI_194_.Click, CI_195_.Click, CI_196_.Click, CI_197_.Click, CI_198_.Click, _
      CI_199_.Click, CI_200_.Click
        ' A caption of "37" gives index 36. A caption that is not numeric makes CInt throw.
        Dim intNomerCI As Integer = CInt(CType(sender, Button).Text) - 1  'Номер канального индикатора
        ' A second click on a selected button undoes the selection. It restores the colour the
        ' indicator had before: colorSelChnIndOfKeys if it is already linked, otherwise colorOff.
        ' A click on a button in any other colour selects it.
        If CType(sender, Button).BackColor = colorSel Then
            If ISChnIndLinkChComm(intNomerCI) Then
                CType(sender, Button).BackColor = colorSelChnIndOfKeys
                ' The array is written along with the button so that the link and unlink handlers,
                ' which scan the array rather than the buttons, see the same state.
                ColorChnIndLinkChComm(intNomerCI) = colorSelChnIndOfKeys
            Else
                CType(sender, Button).BackColor = colorOff
                ColorChnIndLinkChComm(intNomerCI) = colorOff
            End If
        Else
            ' Only buttons in colorSel take part in the next link or unlink.
            CType(sender, Button).BackColor = colorSel
            ColorChnIndLinkChComm(intNomerCI) = colorSel
        End If
        ' The list is rebuilt from scratch after each click. It then shows the fixed control
        ' channels whose address IsDevLinckPoo reports as tied to the clicked indicator.
        listChComLinkChnInd.Items.Clear()
        ' Each entry of listboxFixedCC is parsed by GetMaskaChComm_OfFixedChComm. Its second
        ' argument receives the value that is trimmed and passed to IsDevLinckPoo, together with
        ' the clicked indicator's 0-based index.
        For i As Integer = 0 To listboxFixedCC.Items.Count - 1
            Dim strValue As String = CStr(listboxFixedCC.Items(i))
            Dim strAddrCmdControl As String = ""
            Dim strMaskCmdControl As String = ""
            GetMaskaChComm_OfFixedChComm(strValue, strAddrCmdControl, strMaskCmdControl)
            If IsDevLinckPoo(CInt(CDbl(CType(sender, Button).Text) - 1), Trim(strAddrCmdControl)) Then
                ' Only the first five characters of the matching entry are shown.
                listChComLinkChnInd.Items.Add( _
                Mid(CStr(listboxFixedCC.Items(i)), 1, 5))
            End If
        Next
    End Sub
    ''' <summary>
    ''' При нажатии на эту кнопку реле канала управления связывается с канальным индикатором светодиода.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BtnConnect_ChanCommWithRele() 'Привязываем Ру канала управления к ПГ
        ' Links every selected indicator to the control channel picked in listboxFixedCC. The
        ' selected item is split into a relay module number and a 1-based channel number. The
        ' channel's mask is fetched, the bit for each selected indicator is set, and the mask is
        ' written back into arrRelayModul_SwitchChans.
        Dim strMaskaKeys As String = ""
        Dim strValue = CStr(listboxFixedCC.SelectedItem)
        Dim intNumberRcRele As Integer = 0
        Dim intNumberChComm As Integer = 0
        Dim strAddrCmdControl As String = ""
        Dim strMaskCmdControl As String = ""


        Dim strNRele As String = ""
        ' The parse runs before the panel and list checks, on whatever SelectedItem is. The values
        ' it returns are used only inside the guarded block below.
        getNumModulRele_NumReleOfListKK(strValue, intNumberRcRele, intNumberChComm)
        ' Nothing happens while MainPanelForCC is disabled or the fixed list is empty.
        If MainPanelForCC.Enabled And listboxFixedCC.Items.Count > 0 Then
            GetMaskaChComm_OfFixedChComm(strValue, strMaskaKeys, strMaskCmdControl)
            ' An empty mask means no mask was found for the selected entry. In that case neither
            ' the indicators nor arrRelayModul_SwitchChans are touched.
            If strMaskaKeys <> "" Then
                Dim i As Integer
                For i = 0 To 199
                    strNRele = (i + 1).ToString
                    ' Only indicators in the colorSel state are changed. Indicators that are
                    ' already linked, or off, keep their state.
                    If ColorChnIndLinkChComm(i) = colorSel Then
                        ' ChangeMaskKey gets the 1-based indicator number, so array slot 36
                        ' changes bit 37 of the mask. True means the bit is set.
                        strMaskaKeys = ChangeMaskKey(CInt(strNRele), strMaskaKeys, True)
                        ' The indicator moves from the selected colour to the linked colour and
                        ' its link flag is raised. A later click on it then falls back to
                        ' colorSelChnIndOfKeys.
                        ColorChnIndLinkChComm(i) = colorSelChnIndOfKeys
                        ISChnIndLinkChComm(i) = True
                    End If
                Next
                ' Redraws all buttons from the array that was just updated.
                ShowChCommLinkChnInd()
                ' Searches the seven module rows for the one whose column 0 carries the parsed
                ' module number. For channel number 3 the mask goes into column 2. If no row
                ' matches, the updated mask is not stored anywhere.
                For i = 0 To 6
                    If arrRelayModul_SwitchChans(i, 0).numRelayModul = intNumberRcRele Then
                        arrRelayModul_SwitchChans(i, intNumberChComm - 1).maskZon200bit = strMaskaKeys
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub BtnUnlinkReleGraf_Body()
        ' Mirror of the link routine. Every indicator in colorSel has its bit cleared in the
        ' selected channel's mask, its colour set to colorOff and its link flag dropped. The
        ' resulting mask is stored in the same arrRelayModul_SwitchChans cell, and the same panel,
        ' list and empty-mask guards apply.
        Dim strMaskaKeys As String = ""
        Dim value As UInteger = CUInt(0)
        Dim strValue = CStr(listboxFixedCC.SelectedItem)
        Dim intNumberRcRele As Integer = 0
        Dim intNumberChComm As Integer = 0
        Dim strMaskCmdControl As String = ""
        Dim strNRele As String = ""
        getNumModulRele_NumReleOfListKK(strValue, intNumberRcRele, intNumberChComm)
        If MainPanelForCC.Enabled And listboxFixedCC.Items.Count > 0 Then
            Call GetMaskaChComm_OfFixedChComm(strValue, strMaskaKeys, strMaskCmdControl)
            If strMaskaKeys <> "" Then
                Dim i As Integer
                For i = 0 To 199
                    strNRele = (i + 1).ToString
                    If ColorChnIndLinkChComm(i) = colorSel Then
                        ' False tells ChangeMaskKey to clear the 1-based bit, for example bit 37
                        ' for slot 36.
                        strMaskaKeys = ChangeMaskKey(CInt(strNRele), strMaskaKeys, False)
                        ColorChnIndLinkChComm(i) = colorOff
                        ISChnIndLinkChComm(i) = False
                    End If
                Next
                ShowChCommLinkChnInd()
                ' Same lookup as in the link routine: find the row by the module number in column
                ' 0, then write the channel at column intNumberChComm - 1.
                For i = 0 To 6
                    If arrRelayModul_SwitchChans(i, 0).numRelayModul = intNumberRcRele Then
                        arrRelayModul_SwitchChans(i, intNumberChComm - 1).maskZon200bit = strMaskaKeys
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' The button handlers only delegate, so the link and unlink bodies can be called without event
    ''' arguments.
    ''' </summary>
    Private Sub fixChanCommWithRele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fixChanCommWithRele.Click
        BtnConnect_ChanCommWithRele()
    End Sub

    Private Sub undockChanCommWithRele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles undockChanCommWithRele.Click
        BtnUnlinkReleGraf_Body()
    End Sub
    ''' <summary>
    ''' Проверяет все реле для отображения канальных релютекстового индикатора
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckAllRelesIsLinkChCommWChIndIsNotBlock(ByVal numBlockRele As Integer)
        ' Returns True only when numBlockRele, counted from 1, names one of the first 50 device
        ' slots in PrjConstants.configDateDevice and that slot's typeDev equals 9. A number
        ' outside 1 to 50 always yields False.
        Dim i As Integer = 0
        For i = 0 To 49
            ' Because And is not short-circuiting, typeDev is read for all 50 slots even after the
            ' number has matched.
            If PrjConstants.configDateDevice.sectionConctDevice(i).typeDev = 9 And _
            numBlockRele = i + 1 Then
                Return True
            End If
        Next
        Return False
    End Function
#End Region

#Region "Вкладка Журнал событий."

    Private Sub btnSaveJrnEvnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveJrnEvnt.Click
        ' Proposes a default name and starts in the root of drive C. Only the first filter, *.rtf,
        ' is active at first.
        SaveFileDialog1.FileName = ("ЖурналОКП.rtf")

        SaveFileDialog1.Filter = "rtf-файлы (*.rtf)|*.rtf|Все файлы (*.*)|*.*"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.Title = "" 'Заголовок нашего диалога
        Dim strInitialDir As String = "C:\"
        SaveFileDialog1.InitialDirectory = strInitialDir
        ' Returns without saving when the dialog is cancelled or closed.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Called with only a path, RichTextBox.SaveFile writes rich text format and replaces any
        ' existing file with that name.
        rtbJrnEvnt.SaveFile(SaveFileDialog1.FileName)
    End Sub
#End Region

    ''' <summary>
    ''' When no keys remain in listKey, the indicators are first redrawn from a fixed string of
    ''' zeros. ShowKeyLinkChnInd then runs in every case.
    ''' </summary>
    Private Sub ClearTabKeys()
        If listKey.Items.Count <= 0 Then ShowChIndLinckNotLinckWithKey("0000000000000000000000000000000000000000000000000")
        ShowKeyLinkChnInd()
    End Sub
    ' отладка уже сконферигрированного оборудования 
    Private Sub VerifyConfIsCorrect()
        ' Re-runs the key-to-indicator display against the current configuration without changing
        ' any data.
        ShowKeyLinkChnInd()
    End Sub
    ''' <summary>
    ''' Empties the three address lists of the device-link tab. The data behind them is not touched.
    ''' </summary>
    Private Sub ClearTabLinkPOO()
        listAddrPOOFLink.Items.Clear() 'Очищаем список Адрессов которые приципили к ПЛГ
        listAddrDevLink.Items.Clear() 'Очищаем список Адрессов присоединяемых устройств
        listAddrDevUnlink.Items.Clear() 'Очищаем список Адрессов  к ПЛГ не присоедин. выносных устр
    End Sub
    ''' <summary>
    ''' Resets the control-channel tab: the linked-channel list, the channel-type choice, the two
    ''' numeric settings, and both 200-entry arrays. It then recolours every CI_n_ button.
    ''' </summary>
    Private Sub ClearTabChnComms()
        listChComLinkChnInd.Items.Clear()
        ' Selecting index 0 requires listboxTypeCC to hold at least one item, otherwise the
        ' assignment throws.
        listboxTypeCC.SelectedIndex = 0
        npdDelayOperationCC.Value = 0
        ' NumericUpDown.Value throws if the value lies outside Minimum to Maximum, so both
        ' controls must allow 0 and 1 respectively.
        npdOperatingTimeCC.Value = 1
        Dim i As Integer
        ' The arrays are cleared before the buttons. A later ShowChCommLinkChnInd or click then
        ' starts with nothing selected or linked.
        For i = 0 To 199
            ColorChnIndLinkChComm(i) = colorOff
            ISChnIndLinkChComm(i) = False
        Next
        ' Buttons are looked up by name in one of four panels, 50 buttons each. For i = 120 the
        ' case 100 To 149 applies and AddPanelForCC2.Controls("CI_121_") is used. A button that is
        ' not a direct child of its panel yields Nothing and the assignment throws.
        For i = 0 To 199
            Select Case i
                Case 0 To 49
                    ' The colour is first set to colorOff. SetColorChInd then receives the control
                    ' and its 1-based number and may recolour it.
                    MainPanelForCC.Controls("CI_" & CStr(i + 1) & "_").BackColor = colorOff
                    SetColorChInd(MainPanelForCC.Controls("CI_" & CStr(i + 1) & "_"), i + 1)
                Case 50 To 99
                    AddPanelForCC1.Controls("CI_" & CStr(i + 1) & "_").BackColor = colorOff
                    SetColorChInd(AddPanelForCC1.Controls("CI_" & CStr(i + 1) & "_"), i + 1)
                Case 100 To 149
                    AddPanelForCC2.Controls("CI_" & CStr(i + 1) & "_").BackColor = colorOff
                    SetColorChInd(AddPanelForCC2.Controls("CI_" & CStr(i + 1) & "_"), i + 1)
                Case 150 To 199
                    AddPanelForCC3.Controls("CI_" & CStr(i + 1) & "_").BackColor = colorOff
                    SetColorChInd(AddPanelForCC3.Controls("CI_" & CStr(i + 1) & "_"), i + 1)
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Empties the eight alert-group list boxes, one per group.
    ''' </summary>
    Private Sub ClearTabGroupsAlerts()
        lboxGroupsAlerts0.Items.Clear()
        lboxGroupsAlerts1.Items.Clear()
        lboxGroupsAlerts2.Items.Clear()
        lboxGroupsAlerts3.Items.Clear()
        lboxGroupsAlerts4.Items.Clear()
        lboxGroupsAlerts5.Items.Clear()
        lboxGroupsAlerts6.Items.Clear()
        lboxGroupsAlerts7.Items.Clear()
    End Sub
    ''' <summary>
    ''' Hides all 52 zone controls zn0Vc2015_ to zn51Vc2015_. Nothing is removed or reset.
    ''' </summary>
    Private Sub ClearZones()
        zn0Vc2015_.Visible = False
        zn1Vc2015_.Visible = False
        zn2Vc2015_.Visible = False
        zn3Vc2015_.Visible = False
        zn4Vc2015_.Visible = False
        zn5Vc2015_.Visible = False
        zn6Vc2015_.Visible = False
        zn7Vc2015_.Visible = False
        zn8Vc2015_.Visible = False
        zn9Vc2015_.Visible = False
        zn10Vc2015_.Visible = False
        zn11Vc2015_.Visible = False
        zn12Vc2015_.Visible = False
        zn13Vc2015_.Visible = False
        zn14Vc2015_.Visible = False
        zn15Vc2015_.Visible = False
        zn16Vc2015_.Visible = False
        zn17Vc2015_.Visible = False
        zn18Vc2015_.Visible = False
        zn19Vc2015_.Visible = False
        zn20Vc2015_.Visible = False
        zn21Vc2015_.Visible = False
        zn22Vc2015_.Visible = False
        zn23Vc2015_.Visible = False
        zn24Vc2015_.Visible = False
        zn25Vc2015_.Visible = False
        zn26Vc2015_.Visible = False
        zn27Vc2015_.Visible = False
        zn28Vc2015_.Visible = False
        zn29Vc2015_.Visible = False
        zn30Vc2015_.Visible = False
        zn31Vc2015_.Visible = False
        zn32Vc2015_.Visible = False
        zn33Vc2015_.Visible = False
        zn34Vc2015_.Visible = False
        zn35Vc2015_.Visible = False
        zn36Vc2015_.Visible = False
        zn37Vc2015_.Visible = False
        zn38Vc2015_.Visible = False
        zn39Vc2015_.Visible = False
        zn40Vc2015_.Visible = False
        zn41Vc2015_.Visible = False
        zn42Vc2015_.Visible = False
        zn43Vc2015_.Visible = False
        zn44Vc2015_.Visible = False
        zn45Vc2015_.Visible = False
        zn46Vc2015_.Visible = False
        zn47Vc2015_.Visible = False
        zn48Vc2015_.Visible = False
        zn49Vc2015_.Visible = False
        zn50Vc2015_.Visible = False
        zn51Vc2015_.Visible = False
    End Sub
    ''' <summary>
    ''' Same four-panel, 50-per-panel recolouring as ClearTabChnComms, but for the configuration
    ''' tab's buttons named CI1 to CI200 without underscores. Unlike that routine it leaves
    ''' ColorChnIndLinkChComm and ISChnIndLinkChComm unchanged.
    ''' </summary>
    Private Sub ClearTabCtrlConf()
        For i As Integer = 0 To 199
            Select Case i
                Case 0 To 49
                    ' For i = 0 to 49 the button lives in mainAddPanel. A missing name returns
                    ' Nothing and the BackColor assignment throws.
                    mainAddPanel.Controls("CI" & CStr(i + 1)).BackColor = colorOff
                    SetColorChInd(mainAddPanel.Controls("CI" & CStr(i + 1)), i + 1)
                Case 50 To 99
                    AddPanel1.Controls("CI" & CStr(i + 1)).BackColor = colorOff
                    SetColorChInd(AddPanel1.Controls("CI" & CStr(i + 1)), i + 1)
                Case 100 To 149
                    AddPanel2.Controls("CI" & CStr(i + 1)).BackColor = colorOff
                    SetColorChInd(AddPanel2.Controls("CI" & CStr(i + 1)), i + 1)
                Case 150 To 199
                    AddPanel3.Controls("CI" & CStr(i + 1)).BackColor = colorOff
                    SetColorChInd(AddPanel3.Controls("CI" & CStr(i + 1)), i + 1)
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Resets every tab in a fixed order. listKey and arrKeysMask are emptied before ClearTabKeys,
    ''' so ClearTabKeys always takes its empty-list branch. The fixed and free channel lists are
    ''' cleared last.
    ''' </summary>
    Private Sub ClearAllTabsProgram()
        ClearTabCtrlConf()
        ClearZones()
        listKey.Items.Clear()
        Dim i As Integer
        ' All 256 key masks are reset to empty strings. Any code that treats an empty mask as
        ' having no key data will skip them.
        For i = 0 To 255
            arrKeysMask(i) = ""
        Next
        ' Must follow listKey.Items.Clear above, otherwise the zero-string redraw inside would not
        ' run.
        ClearTabKeys()
        ClearTabGroupsAlerts()
        ' Clears the link arrays and recolours the channel buttons. It runs while listboxFixedCC
        ' still holds its items, which are removed just after.
        ClearTabChnComms()
        listboxFreeCC.Items.Clear()
        listboxFixedCC.Items.Clear()
        ClearTabLinkPOO()
    End Sub

End Class 'Main_Form
