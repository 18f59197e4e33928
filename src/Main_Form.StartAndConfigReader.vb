Imports System.IO

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sizes the form's working arrays from the shared limits and sets the colours and child form
    ''' that the handlers below read. Call InitializeComponent first, because the designer controls
    ''' must exist before anything touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        'размеры массивов формы: 200 каналов индикации, 256 ключей, 50 приборов, 52 зоны, 7 блоков реле по 4 реле
        ReDim ISChnIndLinkKeys(maxNumChanlIndc - 1), ColorChnIndLinkKeys(maxNumChanlIndc - 1)
        ReDim ISChnIndLinkChComm(maxNumChanlIndc - 1), ColorChnIndLinkChComm(maxNumChanlIndc - 1)
        ReDim arrKeysMask(maxKey - 1), memListKey(maxKey - 1), arrPOOMasks(maxNumDevice - 1)
        ' zoneLinkChnInd and arrChannelIndication are sized with upper bound maxNumZone /
        ' maxNumChanlIndc rather than minus one. They therefore hold one extra slot and can be
        ' indexed directly by a 1-based zone or channel number up to that limit.
        ReDim BtnChnIndBoxes(maxNumChanlIndc - 1), zoneLinkChnInd(maxNumZone), arrChannelIndication(maxNumChanlIndc)
        ' The first index is the relay block and the second the relay inside it, both 0-based.
        ' ShowChanelsComm walks this array with the same bounds and matches relay i against
        ' configuration relay number i + 1.
        ReDim arrRelayModul_SwitchChans(maxCountRM_MJ - 1, maxRelayNumber - 1)
        'цвета: свободный - серый, привязанный - Peru (выделенные: DarkGray и SaddleBrown)
        colorOn = Color.Peru
        colorOff = Color.Gray
        colorZoneFree = Color.Gray
        colorSel = Color.Yellow
        colorSelChnIndOfKeys = Color.LimeGreen
        colorError = Color.Red
        ' childSetting takes the default instance of the setting form through My.Forms.
        childSetting = My.Forms.setting
        FirstStartPro = True
    End Sub

    ''' <summary>
    ''' Читает конфигурационный файл (SAVE.TXT, Windows-1251) в configDateDevice.
    ''' Формат - тот, что пишет WriteConfigToStream. False - файл не прочитан.
    ''' </summary>
    Private Function ReadFileConf(ByVal pathToFile_ As String, ByVal isShowMsg As Boolean, ByVal isUsertConfFile As Boolean) As Boolean
        Dim nameField As String = "", valueField As String = ""
        Dim parts() As String
        Dim idx As Integer

        ' Every section is rebuilt and reset before reading, because the file only fills entries
        ' for the lines it contains. A device with no D line keeps typeDev -1, a key with no TM
        ' line keeps numKey -1, and so on.
        With configDateDevice
            ' ReDim without Preserve drops whatever configuration was loaded before.
            ReDim .sectionConctDevice(maxNumDevice - 1), .sectionChInd(maxNumChanlIndc - 1), .sectionTM(maxKey - 1)
            ReDim .sectionInpPwr(maxInpPwr - 1), .sectionChCommut(maxNumChComm - 1)
            For idx = 0 To maxNumDevice - 1
                .sectionConctDevice(idx).typeDev = -1 : .sectionConctDevice(idx).maskForPOO = "" : .sectionConctDevice(idx).name = ""
            Next
            For idx = 0 To maxNumChanlIndc - 1
                .sectionChInd(idx).adrDev = "" : .sectionChInd(idx).adrZone = ""
            Next
            For idx = 0 To maxKey - 1
                .sectionTM(idx).numKey = -1 : .sectionTM(idx).keyID = "" : .sectionTM(idx).keyPortalID = ""
                .sectionTM(idx).maskZon200bit = "" : .sectionTM(idx).FIO = ""
            Next
            For idx = 0 To maxNumChComm - 1
                ' Switching channels start free with emptyMaska, and only an SW line marks one as
                ' occupied.
                .sectionChCommut(idx).maskZon200bit = emptyMaska : .sectionChCommut(idx).isFree = True
            Next
            .sectionHighwayRS485 = New typeRS485
            ' The format stays FORMAT2_0_IsNot unless a "* FORMAT=" header line overrides it.
            .head_.format = FORMAT2_0_IsNot
        End With
        ' The add-panel flags are cleared here and are set again only by D lines whose type is
        ' typeAddPanel.
        isAddPanel1 = False : isAddPanel2 = False : isAddPanel3 = False

        ' Any exception ends the read with False: a missing file, a non-numeric field in
        ' CInt/CByte, a CByte value above 255, too few comma fields, or an index outside a
        ' section. Sections filled by earlier lines stay as they were, so configDateDevice can be
        ' left partly loaded.
        Try
            Using sr As New StreamReader(pathToFile_, System.Text.Encoding.GetEncoding(1251))
                Dim textLine As String = sr.ReadLine()
                Do While textLine IsNot Nothing
                    textLine = Trim(textLine)
                    ' The "****" test must come before the single "*" test, because separator
                    ' lines also begin with "*". Blank lines are skipped as well.
                    If textLine.StartsWith("****") Or textLine = "" Then
                        'строка-заголовок раздела
                    ElseIf textLine.StartsWith("*") Then
                        'заголовок файла: * NAME=value
                        ParseReadLine(Trim(Mid(textLine, 2)), nameField, valueField)
                        ' Header names are compared in upper case, and any name not listed is
                        ' ignored.
                        Select Case UCase(nameField)
                            Case "FORMAT" : configDateDevice.head_.format = valueField
                            Case "TYPE" : configDateDevice.head_.type = CByte(valueField)
                            Case "SUBTYPE" : configDateDevice.head_.subType = CByte(valueField)
                            Case "SVER" : configDateDevice.head_.sver = CByte(valueField)
                            Case "SREV" : configDateDevice.head_.srev = CByte(valueField)
                            Case "HVER" : configDateDevice.head_.hver = CByte(valueField)
                            Case "HREV" : configDateDevice.head_.hrev = CByte(valueField)
                            ' The first two characters of MOD_ID are dropped, so "0x1A2B" is
                            ' stored as "1A2B".
                            Case "MOD_ID" : configDateDevice.head_.mod_id = Mid(valueField, 3)
                        End Select
                    Else
                        ParseReadLine(textLine, nameField, valueField)
                        nameField = UCase(nameField)
                        parts = valueField.Split(","c)
                        ' The first matching case wins. The exact names RS485 and PAUSE are tested
                        ' before the prefix cases, and a line matching none of them is ignored.
                        Select Case True
                            Case nameField = "RS485"
                                With configDateDevice.sectionHighwayRS485
                                    ' An RS485 line needs at least five comma-separated numbers,
                                    ' and PAUSE needs two. Fewer fields throw and fail the whole
                                    ' read.
                                    .numHighway = CInt(parts(0)) : .encryption = CInt(parts(1)) : .maxLenTrans = CInt(parts(2))
                                    .timeLimDetectUnrespDev = CInt(parts(3)) : .numReTtransReqIfDevResp = CInt(parts(4))
                                End With
                            Case nameField = "PAUSE"
                                configDateDevice.sectionHighwayRS485.teamFormatPeriod = CInt(parts(0))
                                configDateDevice.sectionHighwayRS485.valueOfPause = CInt(parts(1))
                            Case nameField.StartsWith("TM")
                                'TMnnn=0x<код ключа>,0x<маска 200 каналов>
                                idx = CInt(Mid(nameField, 3)) - 1
                                ' The number after "TM" is 1-based. "TM005=0x1F,0x3" gives idx 4,
                                ' numKey 5 and keyID "1F". TM0 would give index -1 and throw.
                                configDateDevice.sectionTM(idx).numKey = idx + 1
                                configDateDevice.sectionTM(idx).keyID = Mid(Trim(parts(0)), 3)
                                ' Mid(..., 3) strips "0x", and PadLeft restores the leading zeros
                                ' so the mask has maxNumTetrInMask hex digits. The bit helpers
                                ' count from the right end, so the padding keeps bit positions
                                ' stable. A longer string is not cut.
                                configDateDevice.sectionTM(idx).maskZon200bit = Mid(Trim(parts(1)), 3).PadLeft(maxNumTetrInMask, "0"c)
                            Case nameField.StartsWith("SW")
                                'SWnn=блок,реле,тип,задержка,время,0x<маска>
                                idx = CInt(Mid(nameField, 3)) - 1
                                With configDateDevice.sectionChCommut(idx)
                                    ' SW fields in order: block, relay, type, delay, work time,
                                    ' mask. A work time of 0 is recorded as a constant work time.
                                    .numRelayModul = CInt(parts(0)) : .numRelayInRelayModul = CInt(parts(1)) : .codeTypeCC = CInt(parts(2))
                                    .delayTripCC = CInt(parts(3)) : .timeWorkCC = CInt(parts(4)) : .isConstTimeWorkCC = (.timeWorkCC = 0)
                                    ' isFree = False marks the switching channel as occupied.
                                    .maskZon200bit = Mid(Trim(parts(5)), 3).PadLeft(maxNumTetrInMask, "0"c) : .isFree = False
                                End With
                            Case nameField.StartsWith("C")
                                'Cnnn=Dnn,Znn
                                idx = CInt(Mid(nameField, 2)) - 1
                                ' The address fields keep their letter prefix. "C012=D03,Z05"
                                ' gives idx 11, adrDev "D03" and adrZone "Z05".
                                configDateDevice.sectionChInd(idx).adrDev = Trim(parts(0))
                                configDateDevice.sectionChInd(idx).adrZone = Trim(parts(1))
                            Case nameField.StartsWith("U")
                                'Un=a,b,c (n - индекс с 0)
                                idx = CInt(Mid(nameField, 2))
                                ' Unlike the other sections, the U index is taken as written,
                                ' 0-based. "U0=1,0,1" fills sectionInpPwr(0).
                                configDateDevice.sectionInpPwr(idx).inpPwrPanl1 = CInt(parts(0))
                                configDateDevice.sectionInpPwr(idx).inpPwrPanl2 = CInt(parts(1))
                                configDateDevice.sectionInpPwr(idx).failureRIP = CInt(parts(2))
                            Case nameField.StartsWith("D")
                                'Dnn=тип[/подтип][,0x<маска ПОО>|,<группа оповещения>]
                                idx = CInt(Mid(nameField, 2)) - 1
                                ' The type may carry a subtype after "/". "D04=12/50,0x3" gives
                                ' typeDev 12, subTypeDev 50 and maskForPOO "3" left-padded with
                                ' zeros.
                                Dim typeParts() As String = parts(0).Split("/"c)
                                configDateDevice.sectionConctDevice(idx).typeDev = CInt(typeParts(0))
                                ' Without a "/" part, subTypeDev is not assigned and keeps
                                ' whatever the ReDim above left in it.
                                If typeParts.Length > 1 Then configDateDevice.sectionConctDevice(idx).subTypeDev = CInt(typeParts(1))
                                If parts.Length > 1 Then
                                    ' A second field beginning with "0x" is a hex POO mask padded
                                    ' to lenMaskConnectDevs digits. Any other value is read as a
                                    ' decimal notification group number.
                                    If Trim(parts(1)).StartsWith("0x") Then
                                        configDateDevice.sectionConctDevice(idx).maskForPOO = Mid(Trim(parts(1)), 3).PadLeft(lenMaskConnectDevs, "0"c)
                                    Else
                                        configDateDevice.sectionConctDevice(idx).groupNumNotific = CInt(parts(1))
                                    End If
                                End If
                                If configDateDevice.sectionConctDevice(idx).typeDev = typeAddPanel Then
                                    ' The name is rebuilt without zero padding, so idx 2 gives
                                    ' "D3". It is then compared with the addPanl1..addPanl3 values
                                    ' in that form.
                                    Select Case "D" & CStr(idx + 1)
                                        Case addPanl1 : isAddPanel1 = True
                                        Case addPanl2 : isAddPanel2 = True
                                        Case addPanl3 : isAddPanel3 = True
                                    End Select
                                End If
                        End Select
                    End If
                    ' The next line is read at the end of the loop body, so the loop stops cleanly
                    ' when ReadLine returns Nothing at end of file.
                    textLine = sr.ReadLine()
                Loop
            End Using
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Делит строку "NAME=value" по первому "=". Без "=" value = "".
    ''' </summary>
    Private Sub ParseReadLine(ByVal textLine As String, ByRef nameField As String, ByRef valueField As String)
        ' InStr is 1-based and returns 0 when there is no "=". For "TM001=0x1,0x2", pos is 6,
        ' giving nameField "TM001" and valueField "0x1,0x2".
        Dim pos As Integer = InStr(textLine, "=")
        If pos > 0 Then
            nameField = Mid(textLine, 1, pos - 1)
            valueField = Mid(textLine, pos + 1)
        Else
            nameField = textLine
            valueField = ""
        End If
    End Sub

    ''' <summary>
    ''' Проверяет бит index (с 0) маски - шестнадцатеричной строки, младший бит в последнем символе.
    ''' </summary>
    Public Function IsDevLinckPoo(ByVal index As Integer, ByVal mask As String) As Boolean
        ' Hex digits are counted from the right. For mask "0A" and index 1: pos = 2-1-0 = 1, 'A' =
        ' 10, bit 1<<1 = 2, and 10 And 2 is not 0, so the result is True. Index 5 gives pos 0,
        ' '0', so False. An index past the mask's length makes pos negative and returns False. A
        ' non-hex character throws.
        Dim pos As Integer = mask.Length - 1 - index \ 4
        If index < 0 Or pos < 0 Then Return False
        Return (Convert.ToInt32(CStr(mask(pos)), 16) And (1 << (index Mod 4))) <> 0
    End Function

    ''' <summary>
    ''' Устанавливает/сбрасывает бит канала индикации numChInd (с 1) в маске и возвращает маску.
    ''' </summary>
    Public Function ChangeMaskKey(ByVal numChInd As Integer, ByVal mask As String, ByVal setBit As Boolean) As String
        ' numChInd is 1-based and has no bounds check: a number beyond four times the mask length
        ' gives a negative pos and throws, so callers pad the mask first. Example: numChInd 6 on
        ' "00" gives pos 0 and bit 1, so tetr becomes 2 and the result is "20".
        Dim pos As Integer = mask.Length - 1 - (numChInd - 1) \ 4
        Dim tetr As Integer = Convert.ToInt32(CStr(mask(pos)), 16)
        If setBit Then
            tetr = tetr Or (1 << ((numChInd - 1) Mod 4))
        Else
            tetr = tetr And Not (1 << ((numChInd - 1) Mod 4))
        End If
        ' Hex of a value from 0 to 15 is a single upper-case digit. UCase also normalises any
        ' lower-case digits that came from the file.
        Return UCase(ReplaceCharInString2(mask, pos, Hex(tetr)))
    End Function

    ''' <summary>
    ''' Обратная замена к TransGeneralZonToNumZon для записи: обобщенная зона прибора снова
    ''' становится "Z*", остальные зоны - без изменений.
    ''' </summary>
    Public Function TransNumZonToGeneralZon(ByVal adrDev As String, ByVal strNumZone As String, ByVal indChInd As Integer) As String
        ' adrDev such as "D05" gives numDev 5 and therefore sectionConctDevice(4). The generalised
        ' zone number stays typeunKnownDevice for any type/subtype pair not listed below, and the
        ' zone then comes back unchanged.
        Dim numDev As Integer = CInt(Mid(Trim(adrDev), 2))
        Dim subTypeDev As Integer = configDateDevice.sectionConctDevice(numDev - 1).subTypeDev
        Dim numbGenZon As Integer = typeunKnownDevice
        Select Case configDateDevice.sectionConctDevice(numDev - 1).typeDev
            Case typeVctr_AP250_or_AP220
                If subTypeDev = 20 Then numbGenZon = numGeneralZoneAP220
                If subTypeDev = 50 Then numbGenZon = numGeneralZoneAP250
            Case typeVctr_120_typ50
                If subTypeDev >= subTypeVctr_120_typ50MinSubTyp And subTypeDev <= subTypeVctr_120_typ50MaxSubTyp Then numbGenZon = numGeneralZoneVector120
            Case typeVctr_120_typ55
                If subTypeDev >= subTypeVctr_120_typ55MinSubTyp And subTypeDev <= subTypeVctr_120_typ55MaxSubTyp2 Then numbGenZon = numGeneralZoneVector120
            Case typeVctAlert_114
                numbGenZon = numGeneralZoneVectorAlert
        End Select
        ' The zone is compared as "Z" plus two digits, so a generalised zone of 9 must read "Z09"
        ' after trimming.
        If numbGenZon <> typeunKnownDevice AndAlso Trim(strNumZone) = "Z" & Format(numbGenZon, "00") Then
            Return zoneTotalStr
        End If
        Return strNumZone
    End Function

    ''' <summary>
    ''' Красит кнопку зоны numZone; выделенная зона - SaddleBrown вместо Peru, DarkGray вместо Gray.
    ''' </summary>
    Public Sub SetNewBackColorZone(ByVal numZone As Integer, ByVal colorZone As Color, ByVal isSelected As Boolean)
        ' The zone button is found by name, "zn<number>Vc2015_", inside panelZones on tabCtrlConf,
        ' and is stored in the form-level curObject, which the next lookups reuse. A missing
        ' button leaves the colour unchanged.
        curObject = tabCtrlConf.Controls("panelZones")
        curObject = curObject.Controls("zn" & numZone & "Vc2015_")
        If curObject Is Nothing Then Exit Sub
        curObject.BackColor = colorZone
        ' SelectZone runs only after the new colour is set.
        If isSelected Then SelectZone(numZone)
    End Sub

    ''' <summary>
    ''' Uses the same name lookup as SetNewBackColorZone and sets the "zone not fixed" tooltip. It
    ''' does nothing when the button is absent.
    ''' </summary>
    Public Sub SetToolTipZoneFree(ByVal numZone As Integer)
        curObject = tabCtrlConf.Controls("panelZones")
        curObject = curObject.Controls("zn" & numZone & "Vc2015_")
        If curObject IsNot Nothing Then ToolTipMy.SetToolTip(curObject, "Зона не закреплена")
    End Sub

    ''' <summary>
    ''' Same lookup, but the tooltip names the indication channel the zone is fixed to.
    ''' </summary>
    Public Sub SetToolTipForZoneNew(ByVal numZone As Integer, ByVal numChInd As Integer)
        curObject = tabCtrlConf.Controls("panelZones")
        curObject = curObject.Controls("zn" & numZone & "Vc2015_")
        If curObject IsNot Nothing Then ToolTipMy.SetToolTip(curObject, "Зона закреплена за каналом индикации " & numChInd)
    End Sub

    ''' <summary>
    ''' Как Keys.WriteNewFile: 111 - прибор не найден (root не меняется) или файл уже есть,
    ''' иначе root = корень прибора, создаём там пустой служебный файл fileName и возвращаем 0.
    ''' </summary>
    Public Function WriteNewFile(ByRef root As String, ByVal fileName As String, ByVal TitleMenu As String, ByVal notShowMsg As Boolean) As Integer
        ' root is an output: it is set only when the device path is found. root + fileName is
        ' joined directly, so the returned path must already end with a separator. notShowMsg
        ' suppresses both message boxes, not the return code.
        Dim curPathToNVP As String = getPathToDeviceVSPKGSM()
        If curPathToNVP = "" Then
            If Not notShowMsg Then MsgBox(" Не обнаружено подключение прибора ! Подключите его и попробуйте снова. ", vbCritical, "Внимание!")
            Return 111
        End If
        root = curPathToNVP
        ' An existing file is never overwritten, so the request stops here with 111.
        If File.Exists(root + fileName) Then
            If Not notShowMsg Then MsgBox(" Внимание! Сбой у прибора - в корневой директории прибора должен отсутствовать файл " & fileName & " !", vbCritical, "Внимание!")
            Return 111
        End If
        ' File.Create returns an open stream. Disposing it at once releases the empty file so a
        ' caller such as SetTimeDevice_Click can write into it with File.WriteAllText.
        File.Create(root + fileName).Dispose()
        Return 0
    End Function

    ''' <summary>
    ''' Показывает данные только что полученного с прибора файла: время файла конфигурации на
    ''' закладке чтения/записи, текст журнала - на закладке журнала. False - файла нет или он не читается.
    ''' </summary>
    Private Function ShowDateOnScreen(ByVal nameFile As String, ByVal numWindow As Integer, ByVal root As String) As Boolean
        ' The whole file is read in both branches, so a missing or unreadable file returns False
        ' even when only its write time is shown. Only windJREvn shows the text; any other
        ' numWindow shows the last-write time.
        Try
            Dim text As String = File.ReadAllText(root & nameFile, System.Text.Encoding.GetEncoding(1251))
            If numWindow = windJREvn Then
                rtbJrnEvnt.Text = text
            Else
                lbCurrentTime.Text = Format(File.GetLastWriteTime(root & nameFile), "dd.MM.yyyy HH:mm:ss")
            End If
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    'Выбор прибора в списке: показываем прибор, его зоны и их связи с каналами индикации
    Private Sub ShowChangeListDevices_SelectedIndexChanged_Body()
        ' Nothing is done while isBlockChangIndxAdrDev is set, or when no item is selected (index
        ' -1, for example after the list is cleared).
        If isBlockChangIndxAdrDev Or listAdrTypDevMask.SelectedIndex < 0 Then Exit Sub
        labAddrDevice.Text = listAdrTypDevMask.SelectedItem.ToString
        ' Both labels get the full item text. GetAdrDev later takes only its first two characters
        ' as the device address.
        curAdrDev.Text = labAddrDevice.Text
        ToolStripMenuItemDel.Enabled = True
        ' The zone buttons are enabled for the selected type's zone count before DoAndShowZoneNew
        ' fills them for the device.
        EndableZonDevNew(CalcCountZonOfTypeDev(CalcTypeDeviceOnScreen()))
        DoAndShowZoneNew(GetAdrDev())
    End Sub

    'Вправо -> : по текущему каналу индикации находим прибор и зону, выбираем прибор и подсвечиваем зону
    Private Sub PressChanIndic_BodyProc()
        Dim adrDev As String = "", numZone As String = ""
        ' Continues only when IsChanelBusy returns 1. adrDev and numZone are then read as "Dnn"
        ' and "Znn" strings.
        If IsChanelBusy(channelCurrent.channelNum, adrDev, numZone) <> 1 Then Exit Sub
        For i As Integer = 0 To listAdrTypDevMask.Items.Count - 1
            ' Mid(adrDev, 2, 2) turns "D05" into "05", which is compared with the first two
            ' characters of each list item. Setting a different SelectedIndex raises
            ' SelectedIndexChanged and so runs ShowChangeListDevices_SelectedIndexChanged_Body.
            If Mid(Trim(listAdrTypDevMask.Items(i).ToString), 1, 2) = Mid(adrDev, 2, 2) Then
                listAdrTypDevMask.SelectedIndex = i
                Exit For
            End If
        Next
        ' "Z05" gives zone 5 and selects only that zone. A non-numeric tail skips the selection,
        ' but the two Show calls below still receive the raw text.
        If IsNumeric(Mid(numZone, 2)) Then
            channelCurrent.numZone = CInt(Mid(numZone, 2))
            curNumZone.Text = CStr(channelCurrent.numZone)
            DeselectAllZone()
            SelectZone(channelCurrent.numZone)
        End If
        ShowChIndDevNZon(Mid(numZone, 2), Mid(adrDev, 2))
        ShowDevNZonChInd(Mid(numZone, 2), CStr(channelCurrent.channelNum))
    End Sub

    'двузначный адрес прибора из curAdrDev
    Private Function GetAdrDev() As String
        ' " 05 ..." is trimmed and returns "05".
        Return Mid(Trim(curAdrDev.Text), 1, 2)
    End Function

    'наименьший свободный номер ключа (индекс sectionTM), -1 - свободных нет
    Private Function FindMinNumKey() As Integer
        ' A key is free when its keyID is empty or blank. The returned value is the 0-based
        ' sectionTM index, so the key number is one higher.
        For i As Integer = 0 To maxKey - 1
            If Trim(configDateDevice.sectionTM(i).keyID) = "" Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Заполняет списки занятых (listboxFixedCC) и свободных (listboxFreeCC) каналов коммутации
    ''' "блок,реле" и arrRelayModul_SwitchChans из sectionChCommut.
    ''' </summary>
    Private Sub ShowChanelsComm()
        ' Only the occupied list is cleared here. Each relay is then added to either the free or
        ' the occupied list.
        listboxFixedCC.Items.Clear()
        For nR As Integer = 0 To maxCountRM_MJ - 1
            For i As Integer = 0 To maxRelayNumber - 1
                ' Entries whose block number is -1 are skipped and appear in neither list.
                If arrRelayModul_SwitchChans(nR, i).numRelayModul = -1 Then Continue For
                ' The mask is emptied before the search, so a relay with no matching switching
                ' channel ends up with emptyMaska.
                arrRelayModul_SwitchChans(nR, i).maskZon200bit = emptyMaska
                Dim nameCC As String = arrRelayModul_SwitchChans(nR, i).numRelayModul & "," & arrRelayModul_SwitchChans(nR, i).numRelayInRelayModul
                For k As Integer = 0 To maxNumChComm - 1
                    With configDateDevice.sectionChCommut(k)
                        ' Configuration relay numbers are 1-based, while the array index i is
                        ' 0-based. If several switching channels match, the last one's values
                        ' remain.
                        If .numRelayModul = arrRelayModul_SwitchChans(nR, i).numRelayModul And .numRelayInRelayModul = i + 1 Then
                            arrRelayModul_SwitchChans(nR, i).codeTypeCC = .codeTypeCC
                            arrRelayModul_SwitchChans(nR, i).delayTripCC = .delayTripCC
                            arrRelayModul_SwitchChans(nR, i).timeWorkCC = .timeWorkCC
                            arrRelayModul_SwitchChans(nR, i).isConstTimeWorkCC = .isConstTimeWorkCC
                            arrRelayModul_SwitchChans(nR, i).maskZon200bit = .maskZon200bit
                            arrRelayModul_SwitchChans(nR, i).isFree = False
                        End If
                    End With
                Next
                ' Items read "block,relay", for example "3,2".
                If arrRelayModul_SwitchChans(nR, i).isFree Then listboxFreeCC.Items.Add(nameCC) Else listboxFixedCC.Items.Add(nameCC)
            Next
        Next
        ' The first occupied channel is preselected when any exist.
        If listboxFixedCC.Items.Count > 0 Then listboxFixedCC.SelectedIndex = 0
    End Sub

#Region "Обработчики элементов управления"
    'Канал индикации CI1..CI200: выбираем его текущим и показываем его прибор и зону
    Private Sub CI_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
            CI1.Click, CI2.Click, CI3.Click, CI4.Click, CI5.Click, CI6.Click, CI7.Click, CI8.Click, CI9.Click, CI10.Click, _
            CI11.Click, CI12.Click, CI13.Click, CI14.Click, CI15.Click, CI16.Click, CI17.Click, CI18.Click, CI19.Click, CI20.Click, _
            CI21.Click, CI22.Click, CI23.Click, CI24.Click, CI25.Click, CI26.Click, CI27.Click, CI28.Click, CI29.Click, CI30.Click, _
            CI31.Click, CI32.Click, CI33.Click, CI34.Click, CI35.Click, CI36.Click, CI37.Click, CI38.Click, CI39.Click, CI40.Click, _
            CI41.Click, CI42.Click, CI43.Click, CI44.Click, CI45.Click, CI46.Click, CI47.Click, CI48.Click, CI49.Click, CI50.Click, _
            CI51.Click, CI52.Click, CI53.Click, CI54.Click, CI55.Click, CI56.Click, CI57.Click, CI58.Click, CI59.Click, CI60.Click, _
            CI61.Click, CI62.Click, CI63.Click, CI64.Click, CI65.Click, CI66.Click, CI67.Click, CI68.Click, CI69.Click, CI70.Click, _
            CI71.Click, CI72.Click, CI73.Click, CI74.Click, CI75.Click, CI76.Click, CI77.Click, CI78.Click, CI79.Click, CI80.Click, _
            CI81.Click, CI82.Click, CI83.Click, CI84.Click, CI85.Click, CI86.Click, CI87.Click, CI88.Click, CI89.Click, CI90.Click, _
            CI91.Click, CI92.Click, CI93.Click, CI94.Click, CI95.Click, CI96.Click, CI97.Click, CI98.Click, CI99.Click, CI100.Click, _
            CI101.Click, CI102.Click, CI103.Click, CI104.Click, CI105.Click, CI106.Click, CI107.Click, CI108.Click, CI109.Click, CI110.Click, _
            CI111.Click, CI112.Click, CI113.Click, CI114.Click, CI115.Click, CI116.Click, CI117.Click, CI118.Click, CI119.Click, CI120.Click, _
            CI121.Click, CI122.Click, CI123.Click, CI124.Click, CI125.Click, CI126.Click, CI127.Click, CI128.Click, CI129.Click, CI130.Click, _
            CI131.Click, CI132.Click, CI133.Click, CI134.Click, CI135.Click, CI136.Click, CI137.Click, CI138.Click, CI139.Click, CI140.Click, _
            CI141.Click, CI142.Click, CI143.Click, CI144.Click, CI145.Click, CI146.Click, CI147.Click, CI148.Click, CI149.Click, CI150.Click, _
            CI151.Click, CI152.Click, CI153.Click, CI154.Click, CI155.Click, CI156.Click, CI157.Click, CI158.Click, CI159.Click, CI160.Click, _
            CI161.Click, CI162.Click, CI163.Click, CI164.Click, CI165.Click, CI166.Click, CI167.Click, CI168.Click, CI169.Click, CI170.Click, _
            CI171.Click, CI172.Click, CI173.Click, CI174.Click, CI175.Click, CI176.Click, CI177.Click, CI178.Click, CI179.Click, CI180.Click, _
            CI181.Click, CI182.Click, CI183.Click, CI184.Click, CI185.Click, CI186.Click, CI187.Click, CI188.Click, CI189.Click, CI190.Click, _
            CI191.Click, CI192.Click, CI193.Click, CI194.Click, CI195.Click, CI196.Click, CI197.Click, CI198.Click, CI199.Click, CI200.Click
        ' The button name "CI17" gives channel 17. PressChanIndic_BodyProc works from
        ' channelCurrent.channelNum, so it runs after the selection call.
        ShowNewSelChanIndic(CInt(Mid(CType(sender, Button).Name, 3)))
        PressChanIndic_BodyProc()
    End Sub

    Private Sub ListAdrTypDevMask_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles listAdrTypDevMask.SelectedIndexChanged
        ShowChangeListDevices_SelectedIndexChanged_Body()
    End Sub

    'Запись конфигурации в прибор: изменения каналов коммутации сперва переносим в конфигурацию
    Private Sub TsBtnWriteConf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnWriteConf.Click, btnRecording.Click
        ' Pending edits from the switching-channel tab are moved into configDateDevice first, so
        ' the write includes them.
        TransfFromTempArrToConfigDateDevice()
        WriteConfNewDev(False)
    End Sub

    'Смена закладки: после закладки каналов коммутации её изменения переносим в конфигурацию
    Private Sub TabCtrl_Selecting(ByVal sender As Object, ByVal e As TabControlCancelEventArgs) Handles tabCtrl_.Selecting
        ' tabRele.Tag is a flag set to False on entering the relay tab. When another tab is then
        ' selected, the edits are transferred. Nothing here sets Tag back, so every later tab
        ' change transfers again.
        If e.TabPage Is tabRele Then
            tabRele.Tag = False
        ElseIf tabRele.Tag = False Then
            TransfFromTempArrToConfigDateDevice()
        End If
    End Sub

    'Установка времени прибора: служебный файл SET-TIME.TXT с текущим временем в корне прибора
    Private Sub SetTimeDevice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles setTimeDevice.Click
        Dim root As String = ""
        ' The same formatted time is written to the device and shown on the label.
        Dim timeDevice As String = Format(Now, "dd.MM.yyyy HH:mm:ss")
        ' Any non-zero result means no device or an existing file; root is filled only on success.
        If WriteNewFile(root, "SET-TIME.TXT", "", False) <> 0 Then Exit Sub
        ' Overwrites the empty file that WriteNewFile just created.
        File.WriteAllText(root & "SET-TIME.TXT", timeDevice, System.Text.Encoding.GetEncoding(1251))
        lbTimeDevice.Text = timeDevice
    End Sub

    'Выбор ПОО: показываем привязанные и не привязанные к нему приборы
    Private Sub ListAddrPOOFLink_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles listAddrPOOFLink.SelectedIndexChanged
        ' The index is -1 when nothing is selected, for example while the list is being refilled.
        If listAddrPOOFLink.SelectedIndex < 0 Then Exit Sub
        ShowDevsLinckNotLinkPOO(GetMaskaPOO_OfIndex(listAddrPOOFLink.SelectedIndex))
    End Sub

    'Привязать / Отвязать: ставим / снимаем биты выбранных приборов в маске выбранного ПОО
    Private Sub BtnLinkPOO_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLinkPOO.Click, btnUnlinkPOO.Click
        ' One handler serves both buttons, and the sender decides the action. Linking takes
        ' devices from the unlinked list, and unlinking takes them from the linked list.
        Dim isLink As Boolean = sender Is btnLinkPOO
        Dim listDev As ListBox = If(isLink, listAddrDevUnlink, listAddrDevLink)
        Dim indxPOO As Integer = listAddrPOOFLink.SelectedIndex
        If indxPOO < 0 Or listDev.SelectedIndex < 0 Then Exit Sub
        Dim strPOO As String = listAddrPOOFLink.Items(indxPOO).ToString
        ' The POO number is the first two characters of the item, 1-based, so "05..." addresses
        ' sectionConctDevice(4).
        Dim numPOO As Integer = CInt(Mid(Trim(strPOO), 1, 2))
        With configDateDevice.sectionConctDevice(numPOO - 1)
            For Each dev As Object In listDev.SelectedItems
                ' The mask is padded on every pass so ChangeMaskKey's right-anchored arithmetic
                ' stays in range even for an empty mask. Device "07" sets or clears bit 6.
                .maskForPOO = ChangeMaskKey(CInt(Mid(Trim(dev.ToString), 1, 2)), .maskForPOO.PadLeft(lenMaskConnectDevs, "0"c), isLink)
            Next
            ' The item keeps its text up to and including the last comma, followed by a space and
            ' the new mask. With no comma, InStrRev returns 0 and the item becomes just " " plus
            ' the mask.
            listAddrPOOFLink.Items(indxPOO) = Mid(strPOO, 1, InStrRev(strPOO, ",")) & " " & .maskForPOO
            ' Both device lists are rebuilt from the updated mask so they show the new linking.
            ShowDevsLinckNotLinkPOO(.maskForPOO)
        End With
    End Sub
#End Region

End Class
