Imports conf_Mitavik_KP.PrjConstants

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private Sub BtnDelObj_Body()
        'Удаляет прибор (устройство) с системы конфигурации.
        Dim numDev As Integer = 0       'номер устройства
        Dim adrDev As String = ""       'адрес устройства
        Dim Res As MsgBoxResult         'класс результата для MessageBox
        Dim numZoneMPI As Integer       'номер зоны ПЗ
        Dim indxSelect As Integer       'идекс строки выбранного прибора
        Dim cfgDateDev As configDataType    'Структура конфигурации всех введённых устройств

        'Получаем адрес удаляемого прибора
        adrDev = ""
        numDev = 0
        numZoneMPI = 0
        indxSelect = 0
        cfgDateDev = configDateDevice
        ' And evaluates both sides. At least one device must be listed and the channel array must
        ' exist before anything is removed.
        If listAdrTypDevMask.Items.Count > 0 And configDateDevice.sectionChInd IsNot Nothing Then
            'Если конфигурация содержит ссылки на приборы, то
            indxSelect = listAdrTypDevMask.SelectedIndex    'ищим в списке ввведённых приборов выбранный
            adrDev = Trim(listAdrTypDevMask.Items(indxSelect))  'запоминаем адрес удаляяемого прибора
            ' Only the first two characters of the list entry are kept as the device address.
            ' Channel records store it with a "D" prefix, e.g. "D05", which is what the loop below
            ' compares against.
            adrDev = Mid(adrDev, 1, 2)

            'Выводим диалог, в котором подтверждаем удаление выбранного прибора
            Res = MsgBox(" Удалить прибор с адресом " + adrDev + " ?", MsgBoxStyle.YesNo)
            If Res = MsgBoxResult.No Then   'если откликнулись "Нет", то выходим из процедуры уделения устройства
                Exit Sub
            End If
            ' All 200 indication channels are scanned. Index cT is the control "CI" & (cT + 1):
            ' indices 50-99 live on AddPanel1, 100-149 on AddPanel2 and 150-199 on AddPanel3.
            For cT As Integer = 0 To 199
                ' Удаляем удаляемое устройство из kаналов индикации
                If configDateDevice.sectionChInd(cT).adrDev = "D" & adrDev Then
                    'Если текущий проверяемый элемент канала индикации связан с удаляемым прибором
                    configDateDevice.sectionChInd(cT).adrDev = "" 'обнуляем для канала индикации адрес устройства
                    configDateDevice.sectionChInd(cT).adrZone = ""  'и номер зоны
                    ' Each case picks the panel that holds control CI(cT + 1).
                    Select Case cT
                        Case 0 To 49
                            'Если нужно поменять цвет блока на чёрный (так как он не задействован)
                            mainAddPanel.Controls("CI" & (cT + 1)).BackColor = colorOff
                            ' This runs after the address and zone are cleared, so the channel's
                            ' colour and tooltip are set as unlinked.
                            SetColorChInd(mainAddPanel.Controls("CI" & (cT + 1)), cT + 1)    'ставим подсказку блоку ИИ
                        Case 50 To 99
                            'Если нужно поменять цвет блока на чёрный (так как он не задействован)
                            AddPanel1.Controls("CI" & (cT + 1)).BackColor = colorOff
                            SetColorChInd(AddPanel1.Controls("CI" & (cT + 1)), cT + 1)
                        Case 100 To 149
                            'Если нужно поменять цвет блока на чёрный (так как он не задействован)
                            AddPanel2.Controls("CI" & (cT + 1)).BackColor = colorOff
                            SetColorChInd(AddPanel2.Controls("CI" & (cT + 1)), cT + 1)
                        Case 150 To 199
                            'Если нужно поменять цвет блока на чёрный (так как он не задействован)
                            AddPanel3.Controls("CI" & (cT + 1)).BackColor = colorOff
                            SetColorChInd(AddPanel3.Controls("CI" & (cT + 1)), cT + 1)
                    End Select

                End If
            Next cT
            ' The two-character address becomes the slot index plus one, so address "05" is slot
            ' 4. With an address below 1 the method exits, but the channel links cleared above
            ' stay cleared.
            numDev = CInt(adrDev)
            If numDev < 1 Then Exit Sub
            ' typeDev -1 marks the slot as empty. Main_Load treats only typeDev above 0 as a
            ' present device.
            configDateDevice.sectionConctDevice(numDev - 1).typeDev = -1  ' делаем - нет устройства
            configDateDevice.sectionConctDevice(numDev - 1).maskForPOO = ""    'очищаем маскк ттревог для ППКОП
            configDateDevice.sectionConctDevice(numDev - 1).name = ""

            ' The flag is True only for the duration of RemoveAt and is reset right after. Code
            ' that reads it can tell the index change comes from this removal.
            isBlockChangIndxAdrDev = True
            listAdrTypDevMask.Items.RemoveAt(indxSelect) 'Удаляем устройство(прибор) из списка приборов
            isBlockChangIndxAdrDev = False
            ' Сдвигаем маски адресов ППКОП
            If listAdrTypDevMask.Items.Count >= 1 Then
                ' Count has already dropped by one here. Example: 3 items, index 0 removed, so
                ' Count is 2. F runs 1 to 2, arrPOOMasks(0) takes arrPOOMasks(1), arrPOOMasks(1)
                ' takes arrPOOMasks(2), and the line below clears arrPOOMasks(2).
                For F As Integer = indxSelect + 1 To listAdrTypDevMask.Items.Count
                    arrPOOMasks(F - 1) = arrPOOMasks(F)
                Next
            Else
                arrPOOMasks(0) = ""
            End If

            If listAdrTypDevMask.Items.Count >= 1 Then
                arrPOOMasks(listAdrTypDevMask.Items.Count) = ""
            End If
            totalForDev.Text = "" 'Очищаем счётчик приборов

            If listAdrTypDevMask.Items.Count > 0 Then   'если стала не пустая группа приборов, то
                ' If the removed item was the last one, the selection moves back one. Example: 3
                ' items, index 2 removed, Count becomes 2, index 1 is selected.
                If listAdrTypDevMask.Items.Count < indxSelect + 1 Then
                    'если после удаления получилось, что индекс выбранного прибора выходит за пределы,
                    'то делаем его на единицу меньше
                    indxSelect = indxSelect - 1
                End If
                listAdrTypDevMask.SetSelected(indxSelect, True)
            Else
                ' With no devices left there is nothing to delete, so the menu item is disabled.
                ToolStripMenuItemDel.Enabled = False
            End If
            ClearTabLinkPOO()
            DoAndShowAdrTypMaskDevs()   'сдвигаем в таблице приборы
            'Теперь активизируем процес прибавки приборов к списку доступных на прибавки оен
            adrDev = ""
            ' The link table is refreshed from the mask at list index 0. An empty mask skips the
            ' refresh.
            adrDev = GetMaskaPOO_OfIndex(0)
            If adrDev <> "" Then
                ShowDevsLinckNotLinkPOO(adrDev)
            End If

            If listAdrTypDevMask.Items.Count <= 0 Then  'если список приборов менше чем 1
                ' With the device list empty, every tab is cleared.
                ClearAllTabsProgram()
            End If
        End If
    End Sub

    'Проверяет привязан ли к данной зоне КИ
    Function IsChanelBusy(ByVal indxCh As Integer, ByRef adrDev As String, ByRef numZone As String) _
                                                                                              As Integer
        ' Valid channels are 1 to maxNumChanlIndc. For anything else the user gets a message and
        ' -1 is returned, and callers exit on -1.
        If indxCh < 1 Or indxCh > maxNumChanlIndc Then
            MsgBox(" Внимание! Не выбран ни один Канал Индикации (КИ)." & _
            " Перед началом закрепления/открепления КИ, выберите КИ.", _
            MsgBoxStyle.Critical)
            Return -1
        End If

        ' adrDev is always overwritten. numZone is set only when the channel is busy, that is,
        ' when its stored address starts with "D".
        adrDev = Trim(configDateDevice.sectionChInd(indxCh - 1).adrDev)
        If Trim(Mid(adrDev, 1, 1)) = "D" Then
            numZone = Trim(configDateDevice.sectionChInd(indxCh - 1).adrZone)
            Return 1
        Else
            Return 0
        End If
    End Function

    'Привязывает линку заданного ПЗ к КИ
    Sub LinkDevZoneToChanInd(ByVal numCh As Integer, ByVal numAdrDev As String, ByRef adrDevChInd As String, ByRef numZoneChInd As String)

        adrDevChInd = numAdrDev
        ' The zone is stored as "Z" plus at least two digits: 7 gives "Z07", 12 gives "Z12", and 0
        ' gives "Z00".
        If numCh > 9 Then
            numZoneChInd = "Z" & numCh
        Else
            numZoneChInd = "Z0" & numCh
        End If

    End Sub

    'Отвязывает линку заданного ПЗ к КИ
    Sub UnlinkDevZoneToChanInd(ByRef adrDevChInd As String, ByRef numZoneChInd As String)

        adrDevChInd = ""
        numZoneChInd = ""

    End Sub

    'проверяет занята ли данная зона данного устройства линкой какого либо КИ
    Function IsZoneBusy(ByVal nDev As Integer, ByVal nZone As Integer) As Integer
        'Возвращаемое значение: >= 1, зона занята конкретным КИ, 
        '-1 - нет зон с такими номерами
        Dim t As Integer    'номер канала индикации 

        For t = 1 To maxNumChanlIndc
            ' The nested If means CInt only runs on non-empty fields. The And on this line does
            ' not short-circuit, so the nesting is what keeps CInt away from blank addresses.
            If Trim(configDateDevice.sectionChInd(t - 1).adrDev) <> "" And _
            Trim(configDateDevice.sectionChInd(t - 1).adrZone) <> "" Then
                ' Mid from position 2 drops the leading letter, so "D05" gives 5 and "Z07" gives
                ' 7. The first matching channel number (1-based) is returned.
                If CInt(Mid(configDateDevice.sectionChInd(t - 1).adrDev, 2)) = nDev And _
                CInt(Mid(configDateDevice.sectionChInd(t - 1).adrZone, 2)) = nZone Then
                    Return t
                End If
            End If
        Next t

        Return -1
    End Function 'проверяет занята ли данная зона данного устройства

    Private Sub BtnConnect_Body()
        'закрепляет ПЗ за КИ
        Dim adrDev As String            'адрец ПЗ
        Dim numDev As String
        Dim numZoneOld As Integer       'номер зоны
        Dim numZoneChInd As String
        Dim isDevPanel As Boolean       'является ли прибор пультом (если да, то отвязка КИ от зоны происходит по номеру прибора, а не зоны)
        Dim numZoneNew As Integer       'новый  номер зоны
        Dim adrAndNumZoneOld As String  'адрец ПЗ, за которой закреплён то + номер её зоны (если найдена)

        Dim numInd As Integer       'номер индикатора

        numZoneOld = 0
        adrDev = ""
        numZoneChInd = ""

        numZoneNew = 0
        adrAndNumZoneOld = ""

        If listAdrTypDevMask.Items.Count > 0 And listAdrTypDevMask.SelectedIndex > -1 Then
            numDev = listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString
        Else
            MsgBox(" Приборы отсутствуют или не выбран прибор!" & _
            " Сперва введите и/или выберите приборы в систему. Смотри руководство.")
            Exit Sub
        End If

        ' numInd is -1 when no channel is selected (the message is already shown), 1 when the
        ' channel is linked, and 0 when it is free.
        numInd = IsChanelBusy(channelCurrent.channelNum, adrDev, numZoneChInd)
        If numInd <= -1 Then Exit Sub

        If numInd = 1 Then
            ' Если канал индикации занят, то
            adrAndNumZoneOld = " Канал " & channelCurrent.channelNum & " занят. Адрес прибора: " &
            Mid(adrDev, 2) & ", зона " & Mid(numZoneChInd, 2) & "."
            numZoneOld = channelCurrent.numZone
            numZoneNew = IsZoneBusy(Mid(numDev, 1, 3), channelCurrent.numZone)
            ' numZoneNew is the channel that already holds this zone of the device, or -1. A
            ' different channel means the zone is being moved to the selected channel.
            If channelCurrent.channelNum <> numZoneNew Then
                'Если канал занят, но на этот прибор и номер новой зоны КИ иной, то
                If MsgBox(adrAndNumZoneOld & vbCr & " Перепривязать Канал Индикации " &
                        channelCurrent.channelNum & " к зоне " & channelCurrent.numZone &
                        " данного прибора?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
                'Отвязываем счётчик КИ от старой зоны
                If Mid(configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, 2, 2) _
                            = Mid(numDev, 1, 2) Then
                    ' The old zone is shown as free only when the channel's current device matches
                    ' the selected one. The two address digits after "D" are compared with the
                    ' first two characters of the list item.
                    SetToolTipZoneFree(CInt(Mid(Trim(numZoneChInd), 2)))
                    SetNewBackColorZone(CInt(Mid(Trim(numZoneChInd), 2)), colorZoneFree, False)
                    If numZoneNew = -1 Then
                    Else
                        arrChannelIndication(numZoneNew - 1) = False
                        Dim sel As typeSelChannel
                        sel.channelObj = tabCtrlConf.Controls("mainAddPanel")
                        Select Case numZoneNew
                            Case 51 To 100
                                sel.channelObj = tabCtrlConf.Controls("AddPanel1")
                            Case 100 To 150
                                sel.channelObj = tabCtrlConf.Controls("AddPanel2")
                            Case 151 To maxNumChanlIndc
                                sel.channelObj = tabCtrlConf.Controls("AddPanel3")
                        End Select
                        sel.channelName = "CI" & numZoneNew.ToString
                        sel.channelNum = numZoneNew
                        sel.channelObj = sel.channelObj.Controls(sel.channelName)
                        sel.channelObj.BackColor = colorOff
                    End If

                End If

                'Отвязываем старую Зону от дисплея КИ
                If numZoneNew <> -1 Then
                    ' The channel that held the zone before is cleared, so one zone never stays
                    ' linked to two channels. -1 in zoneLinkChnInd means the zone has no channel.
                    configDateDevice.sectionChInd(numZoneNew - 1).adrDev = ""
                    configDateDevice.sectionChInd(numZoneNew - 1).adrZone = ""
                    zoneLinkChnInd(CType(Mid(numZoneChInd, 2), Integer)) = -1
                End If

                'Собираем новые адреса КИ
                LinkDevZoneToChanInd(channelCurrent.numZone, "D" & Mid(numDev, 1, 2),
                                     configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, _
                                     configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)

                SetNewBackColorZone(channelCurrent.numZone, colorOn, True)

                numZoneChInd = Mid(Trim(configDateDevice.sectionChInd(channelCurrent.channelNum _
                                    - 1).adrZone), 2)
                SetToolTipForZoneNew(CInt(numZoneChInd), channelCurrent.channelNum)

            Else
                ' The same zone is already on this channel, so nothing changes.
                If CInt(Mid(Trim(numZoneChInd), 2)) = numZoneOld Then
                    Exit Sub
                ElseIf MsgBox(adrAndNumZoneOld & vbCr & " Привязать канал индикации " & _
                channelCurrent.channelNum & " к зоне " & channelCurrent.numZone & _
                " данного прибора?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    'Отвязываем счётчик КИ от старой зоны
                    SetToolTipZoneFree(CInt(Mid(Trim(numZoneChInd), 2)))
                    SetNewBackColorZone(CInt(Mid(Trim(numZoneChInd), 2)), colorZoneFree, False)

                    SetToolTipForZoneNew(channelCurrent.numZone, channelCurrent.channelNum)
                    SetNewBackColorZone(channelCurrent.numZone, colorOn, True)

                    'Собираем новые адреса КИ
                    LinkDevZoneToChanInd(channelCurrent.numZone, "D" & Mid(numDev, 1, 2),
                                         configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, _
                                         configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)
                Else
                    Exit Sub
                End If
            End If

        Else
            isDevPanel = False
            ' The device counts as a panel when its list text contains "панель" or one of the
            ' panel type strings. A panel is linked as a whole device, with zone 0.
            If InStr(listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString, "панель") > 0 _
                Or InStr(listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString, _
                    typeVectorMPStr) > 0 _
            Or InStr(listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString, typeVectorMRStr) > 0 _
               Or InStr(listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString, _
                    typeAddPanelStr) > 0 _
               Or InStr(listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString, _
                        typeMainPanelStr) > 0 Then
                isDevPanel = True
                channelCurrent.numZone = 0
            End If

            adrAndNumZoneOld = " Канал №" & channelCurrent.channelNum & " не занят. Адрес прибора:" & _
            Mid(numDev, 1, 2) & " №зоны " & channelCurrent.numZone
            If MsgBox(adrAndNumZoneOld & vbCr & " Привязать канал индикации " & _
                channelCurrent.channelNum & " к данному прибору?", MsgBoxStyle.YesNo) _
                                                                                      = MsgBoxResult.No _
            Then Exit Sub
            'Канал не занят, тогда сначала освобождаем каналы индикации(удаляем их адреса), 
            'привязанные к этой зоне другим устройствам...
            numZoneNew = IsZoneBusy(Mid(numDev, 1, 3), channelCurrent.numZone)
            ' Another channel already holding this zone of the device is cleared first, so the
            ' zone maps to a single channel.
            If numZoneNew >= 1 And numZoneNew <= maxNumChanlIndc Then
                'удаляем линки подчинённого прибора выбранной зоны
                configDateDevice.sectionChInd(numZoneNew - 1).adrDev = ""
                configDateDevice.sectionChInd(numZoneNew - 1).adrZone = ""
                ShowActualInfPanels()   'обновляем потабличную информацию
            End If

            ' The selected zone number is used only while the zone panel is visible and enabled.
            ' Otherwise the link is made with zone 0, stored as "Z00".
            If panelZones.Visible = True And panelZones.Enabled = True Then
                LinkDevZoneToChanInd(channelCurrent.numZone, "D" & Mid(numDev, 1, 2), _
                                configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, _
                                configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)
            Else
                LinkDevZoneToChanInd(0, "D" & Mid(numDev, 1, 2), _
                                      configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, _
                                      configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)

            End If

            numZoneChInd = Mid(Trim(configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone), 2)
            SetToolTipForZoneNew(CInt(numZoneChInd), channelCurrent.channelNum)

            ' Here zoneLinkChnInd is written only for zone numbers 0 to 18.
            If CDbl(numZoneChInd) > -1 And CDbl(numZoneChInd) <= 18 Then zoneLinkChnInd(CInt(numZoneChInd)) _
                  = channelCurrent.channelNum
            SetNewBackColorZone(CInt(numZoneChInd), colorOn, True)

        End If

        ' arrChannelIndication is 0-based: channel N is at index N - 1.
        arrChannelIndication(channelCurrent.channelNum - 1) = True
        channelCurrent.channelObj.BackColor = SetColorChInd(channelCurrent.channelObj,
                                                            channelCurrent.channelNum)
        zoneLinkChnInd(channelCurrent.numZone) = channelCurrent.channelNum

        'Отображаем в таблицах
        Dim adrZone As String = ""
        adrZone = Trim(configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)
        Dim intNumZone As Integer = -1
        ' Mid from 2 strips the "Z", so "Z07" gives 7.
        intNumZone = CType(Mid(adrZone, 2, adrZone.Length), Integer)
        ShowDevNZonChInd(intNumZone.ToString, channelCurrent.channelNum)
        numDev = Trim(numDev)
        ' The device text up to its first comma is passed on, so "05, ..." gives "05". The item
        ' text must contain a comma: with none, InStr returns 0 and Mid gets length -1, which
        ' throws.
        Dim indxPosOpen As Integer = InStr(1, numDev, ",", CompareMethod.Binary)
        ShowChIndDevNZon(intNumZone.ToString, Mid(numDev, 1, indxPosOpen - 1))
        ShowActualInfPanels()

    End Sub

    Function CheckVERAndREVConfig(ByVal arrParam() As Byte) As String
        'Проверяет ВЕР и РЕВ текущей и новой конфигураций, т.е. прочитанной, в новую для всех устройств в линии.
        Dim resTxt As String = ""
        If resTxt.Length > 0 Then
            resTxt = " Внимание! Выбирите другую конфигурацию для чтения. " + resTxt
        End If
        Return resTxt
    End Function

    ''' <summary>
    ''' Returns the folder part with its trailing backslash by finding the last "\". For example,
    ''' "C:\cfg\dev.cfg" gives "C:\cfg\". A name with no backslash gives "".
    ''' </summary>
    Function GetPathToFile(ByVal pathToFileAndNameFile As String) As String
        Dim indxPosOpen As Integer = InStr(pathToFileAndNameFile, "\")
        Do While indxPosOpen > 0
            If InStr(indxPosOpen + 1, pathToFileAndNameFile, "\") <= 0 Then Exit Do
            indxPosOpen = InStr(indxPosOpen + 1, pathToFileAndNameFile, "\")
        Loop
        If indxPosOpen > 0 Then
            pathToFileAndNameFile = Mid(pathToFileAndNameFile, 1, indxPosOpen)
            Return pathToFileAndNameFile
        End If
        Return ""
    End Function

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim path As String = ""

        channelCurrent.numZone = 0
        totalForDev.Text = ""

        ' The key and command-channel link flags of all 200 channels are reset before any file is
        ' read.
        For C As Integer = 0 To 199
            ISChnIndLinkKeys(C) = False
            ISChnIndLinkChComm(C) = False
        Next C

        'проверка на наличие файла конфигурации
        ReadConfFileDev(True)
        ' The keys and devices files are read from the folder of pathToFileGlobal, which is taken
        ' after the configuration file has been read.
        path = GetPathToFile(pathToFileGlobal)
        pathToFileGlobalNoNFile = path
        ReadAllInfoKeysFileDev(path)
        ReadAllInfoDevicesFileDev(path)
        ShowAllParmsConf()
        If listAdrTypDevMask.SelectedIndex >= 0 Then
            curAdrDev.Text = listAdrTypDevMask.Items(0).ToString
            curNumZone.Text = channelCurrent.numZone
        End If

        If listKey.Items.Count > 0 Then listKey.SetSelected(0, True)
        If listAddrPOOFLink.Items.Count > 0 Then listAddrPOOFLink.SelectedIndex = 0
        ActivateButtonIsChnInd() 'переводим глобальные параметры в поля ввода

        Dim str As String = ""
        'ошибка состоит в том, что когда в линии ППКОП и прочие приборы, то в настройках нет этих приборов 
        My.Forms.setting.cbSpecModeDublChanComm.Enabled = True
        ' The checkbox starts enabled. It is disabled once any of slots 0 to 40 holds a device
        ' (typeDev above 0; empty slots hold -1).
        For F As Integer = 0 To 40
            If configDateDevice.sectionConctDevice(F).typeDev > 0 Then
                childSetting.cbSpecModeDublChanComm.Enabled = False
                Exit For
            End If
        Next

        'настраиваем недоступность некоторых режимов конфигурации при старте программы конфигурации КП
        ToolStripMenuItemDel.Enabled = False
        btnUnpinAllZones.Enabled = False

        FeelNLineCryptWait()


        tabCtrl_.SelectedTab = tabCtrlConf
        showLinkDevZoneWithChInd.Enabled = False

    End Sub

    Private Sub FeelNLineCryptWait()
        '' настраиваем выбор номера рабочей линии С2000- КП 
        If configDateDevice.sectionHighwayRS485.numHighway = 1 Then
            rbNlineIs1.Checked = True
        Else
            rbNlineIs2.Checked = True
        End If

        ' Выбираем шифруется или нет при передачи по С2000 линиям связи (Шифрование при передаче)
        If configDateDevice.sectionHighwayRS485.encryption = 1 Then
            cbIsCrypt.Checked = True
        Else
            cbIsCrypt.Checked = False
        End If

        'Выбираем необходимость ожидание 200 при передачи команд программатора по С2000 линиям связи
        If configDateDevice.sectionHighwayRS485.maxLenTrans = 1 Then
            rbWait200ms.Checked = True
        Else
            rbWait50ms.Checked = True
        End If
    End Sub
End Class
