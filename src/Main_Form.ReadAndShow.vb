' Reads the device configuration, fills the form's device, link and relay lists from it, and keeps
' the zone buttons and indicator-channel lamps in step with the current selection. A read starts
' in TsBtnReadConf_Click, which calls ReadConfFileDev for the main file, reads the key and device
' files from the same folder, and then calls ShowAllParmsConf. ShowAllParmsConf fills
' listAdrTypDevMask and listAddrPOOFLink through DoAndShowAdrTypMaskDevs, then derives link masks
' from those lists to colour linked and unlinked devices and channels. The list items are
' comma-separated text such as "05, type, name", and several methods find fields by comma
' position, so the item format ties them together. Shared state lives in
' PrjConstants.channelCurrent (the selected zone and channel), configDateDevice.sectionConctDevice
' (one entry per device address) and the per-channel colour and flag arrays.
Imports conf_Mitavik_KP.CModbusCRC
Imports conf_Mitavik_KP.PPKCRC
Imports System.Security.Cryptography.X509Certificates
Imports System.Linq
Imports System.Xml.Serialization
Imports System.Drawing 'Для картинок на форме

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for a click on any of the 52 zone buttons. It gives the previously selected button its
    ''' colour back and records the clicked zone in PrjConstants.channelCurrent. When labAddrDevice
    ''' holds a device address, it also looks up the indicator channel linked to that device and
    ''' zone and refreshes the link labels, the unpin button and the highlight of the clicked
    ''' button.
    ''' </summary>
    Private Sub LabZonaVector2015_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zn0Vc2015_.Click, zn1Vc2015_.Click, zn2Vc2015_.Click, zn3Vc2015_.Click, zn4Vc2015_.Click, zn5Vc2015_.Click, zn6Vc2015_.Click, zn7Vc2015_.Click, zn8Vc2015_.Click, zn9Vc2015_.Click, _
            zn10Vc2015_.Click, zn11Vc2015_.Click, zn12Vc2015_.Click, zn13Vc2015_.Click, zn14Vc2015_.Click, zn15Vc2015_.Click, zn16Vc2015_.Click, zn17Vc2015_.Click, zn18Vc2015_.Click, zn19Vc2015_.Click, _
            zn20Vc2015_.Click, zn21Vc2015_.Click, zn22Vc2015_.Click, zn23Vc2015_.Click, zn24Vc2015_.Click, zn25Vc2015_.Click, zn26Vc2015_.Click, zn27Vc2015_.Click, zn28Vc2015_.Click, zn29Vc2015_.Click, _
            zn30Vc2015_.Click, zn31Vc2015_.Click, zn32Vc2015_.Click, zn33Vc2015_.Click, zn34Vc2015_.Click, zn35Vc2015_.Click, zn36Vc2015_.Click, zn37Vc2015_.Click, zn38Vc2015_.Click, zn39Vc2015_.Click, _
            zn40Vc2015_.Click, zn41Vc2015_.Click, zn42Vc2015_.Click, zn43Vc2015_.Click, zn44Vc2015_.Click, zn45Vc2015_.Click, zn46Vc2015_.Click, zn47Vc2015_.Click, zn48Vc2015_.Click, zn49Vc2015_.Click, _
            zn50Vc2015_.Click, zn51Vc2015_.Click
        Dim OldColor, curClr As Color
        Dim numMaskDev As String
        Dim numChanInd, iDev As Integer

        numChanInd = 0
        Dim showZona As String = ""
        Dim ip As Integer = 0

        OldColor = Color.Red
        showLinkDevZoneWithChInd.Enabled = True

        If PrjConstants.channelCurrent.zoneObj IsNot Nothing Then     'если Был выбор зоны -> > запоминаем последний выбор зоны
            'разкрашиваем её в эётальон ничего не выделелно
            OldColor = SetColorZone(PrjConstants.channelCurrent.zoneObj, PrjConstants.channelCurrent.numZone)
            ' A colorError result from SetColorZone leaves the previous button's colour unchanged;
            ' any other colour is written back so the old selection no longer looks selected.
            If OldColor <> CType(colorError, Color) Then
                PrjConstants.channelCurrent.zoneObj.BackColor = OldColor
            End If
        End If
        ' Only a captioned button carries a zone number. Its caption goes through CInt, so zone
        ' captions must be numeric. A button without a caption sets numZone to -1 and leaves
        ' zoneObj on the earlier selection.
        If CType(sender, Button).Text <> "" Then 'Кнопка обычная
            'преобразовываем странный символ зоны в номер зоны
            PrjConstants.channelCurrent.numZone = CInt(CType(sender, Button).Text)
            PrjConstants.channelCurrent.zoneObj = CType(sender, Button)
            'зона прошлого выбора
            numZoneSelectLast.Text = CStr(PrjConstants.channelCurrent.numZone)
        Else    ' запись
            PrjConstants.channelCurrent.numZone = -1
        End If

        curNumZone.Text = CStr(PrjConstants.channelCurrent.numZone)
        ' showZona keeps the raw caption, so a button without a caption passes an empty zone
        ' string to ShowDevNZonChInd and GetChnIndOfDevAndZone.
        showZona = CType(sender, Button).Text

        labZonaVectorAR.Text = showZona

        'Проверяем ЗОНА - ЗУ
        If zoneLinkChnInd(PrjConstants.channelCurrent.numZone) <> -1 Then
        End If

        ' This first call shows the zone with the current channel number. When a device address is
        ' found below, the call is repeated with the channel linked to that device and zone.
        ShowDevNZonChInd(showZona, CStr(PrjConstants.channelCurrent.channelNum))

        'Показываем ЗОНА - Прибор  процедура2
        Dim strAdrDev As String = "-1"
        ' The device address is the text before the first comma. IndexOf is zero-based and Mid is
        ' one-based, so for "07, ..." ip1 is 2 and Mid(text, 1, 2) gives "07", which becomes the
        ' key "D07". Without a comma, everything after this point is skipped.
        Dim ip1 As Integer = labAddrDevice.Text.IndexOf(",")  '- Ищим запятую и вычленяем адрес прибора
        If ip1 > -1 Then
            strAdrDev = Trim(Mid(labAddrDevice.Text, 1, ip1))
            numChanInd = GetChnIndOfDevAndZone("D" + strAdrDev, showZona)

            ' A -1 result means no channel links this device and zone, so "-" is shown and the
            ' link button is disabled; otherwise the channel number is shown with a leading space.
            If numChanInd = -1 Then
                showLinkDevZoneWithChInd.Enabled = False
                ShowDevNZonChInd(showZona, "-")
            Else
                showLinkDevZoneWithChInd.Enabled = True
                ShowDevNZonChInd(showZona, " " + CStr(numChanInd))
            End If

            ' ip counts the device's zones that have a linked channel.
            For i As Integer = 0 To 51
                If zoneLinkChnInd(i) <> -1 Then ip = ip + 1
            Next
            ' Unpinning all zones is offered only when at least two zones have a linked channel.
            If ip > 1 Then btnUnpinAllZones.Enabled = True Else btnUnpinAllZones.Enabled = False

            Dim shToatl As String = ""
            ' With no devices in the list, the summary says so and the handler returns before the
            ' clicked button is highlighted.
            If (listAdrTypDevMask.Items.Count > 0) Then
                shToatl = "Прибор " + labAddrDevice.Text + "  Зона " + CStr(PrjConstants.channelCurrent.numZone)
                totalForDev.Text = shToatl
            Else
                shToatl = "Прибор отсутствуют в системе. "
                totalForDev.Text = shToatl
                Exit Sub
            End If

            'назначаем клавише ЗОНА подстветку выбора
            If (CType(PrjConstants.channelCurrent.zoneObj.BackColor, Color) = Color.Peru) Or (CType(PrjConstants.channelCurrent.zoneObj.BackColor, Color) = Color.SaddleBrown) Then
                ' Here zoneObj is the clicked button when it had a caption. Peru or SaddleBrown
                ' turns the clicked button SaddleBrown, and any other colour turns it DarkGray,
                ' the same pairing that SelectZone applies.
                CType(sender, Button).BackColor = Color.SaddleBrown
            Else
                CType(sender, Button).BackColor = Color.DarkGray
            End If

            'Показываем ЗОНА - Прибор  процедура2
            ShowLinkDevZoneAndChInd_Body()
        End If
    End Sub

    ''' <summary>
    ''' Builds the channel-side summary line from the current channel number, the given address, the
    ''' type text that TypeDeviceOfNumDevc returns for that address, and the zone text.
    ''' </summary>
    Private Sub ShowChIndDevNZon(ByVal strZona As String, ByVal adrDev_ As String)
        totalForChInd.Text = "Канал инд." + CStr(PrjConstants.channelCurrent.channelNum) + " - Прибор " + adrDev_ + " " +
                           TypeDeviceOfNumDevc(adrDev_) + "  Зона " + strZona
    End Sub

    ''' <summary>
    ''' Both the toolbar button and the form button start the same sequence: read the main
    ''' configuration, read the key and device files from its folder, then redraw everything with
    ''' ShowAllParmsConf.
    ''' </summary>
    Private Sub TsBtnReadConf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsBtnReadConf.Click, btnReading.Click
        Dim ipos As Integer
        Dim pathN As String = ""

        ' False marks this as a manual read, so a failed read does not end the program.
        ReadConfFileDev(False)              'ф-я чтения и пересчета указателей конфигурационного файла №1 при ее старте
        ' The loop moves ipos to each later backslash until none is left, which leaves it on the
        ' last one. For "C:\cfg\SAVE.TXT" ipos becomes 3 and then 7, and pathN is "C:\cfg\" with
        ' the trailing backslash.
        ipos = InStr(pathToFileGlobal, "\")
        While (ipos > 0)
            If InStr(ipos + 1, pathToFileGlobal, "\") > 0 Then
                ipos = InStr(ipos + 1, pathToFileGlobal, "\")
            Else
                Exit While
            End If
        End While

        ' A path with no backslash leaves ipos at 0 and pathN empty.
        If (ipos > 0) Then
            pathN = Mid(pathToFileGlobal, 1, ipos)
        End If

        ' The key and device files are read from pathN whatever the outcome of ReadConfFileDev,
        ' because that method returns no status.
        ReadAllInfoKeysFileDev(pathN)       'ф-я чтения и пересчета указателей конфигурационного файла №2 при ее старте
        ReadAllInfoDevicesFileDev(pathN)    'ф-я чтения и пересчета указателей конфигурационного файла №3 при ее старте

        'Выводим на экран все показания конфигурации
        ShowAllParmsConf()

    End Sub

    ''' <summary>
    ''' Reads the main configuration file. isFirstStartPro decides whether a failed read ends the
    ''' application (True) or is left for the user to retry (False).
    ''' </summary>
    Private Sub ReadConfFileDev(isFirstStartPro As Boolean)
        Dim pathRead As String = ""
        Dim tempStrRead As String = ""
        Dim buferText As String = ""
        Dim tempOpened, isUsertConfFile As Boolean
        Dim isDev2015 As Boolean

        pathRead = ""
        tempOpened = False
        isUsertConfFile = False

        'Получаем путь к файлу первого, основного, фала конфигурации
        tempOpened = ReadFileConfNewDev(pathRead, isUsertConfFile, isFirstStartPro)
        ' pathToFileGlobal takes the path as pathRead holds it after the call, even when the file
        ' could not be opened; TsBtnReadConf_Click derives the folder for the other files from it.
        pathToFileGlobal = pathRead

        If tempOpened = True Then
            ' The tabs are cleared only once a file has been selected, and before it is parsed, so
            ' old values do not mix with the new configuration.
            ClearAllTabsProgram()
            ' In a single-line If, every colon-separated statement after Then belongs to the
            ' condition, so the tabs, the channel panel and the write button are enabled only
            ' after a successful read.
            tempOpened = ReadFileConf(pathRead, False, isUsertConfFile)                          'ф-я чтения 1 - го конфигурационного файла №1 при ее старте
            'конфигурация прочитана - открываем закладки, панель каналов и запись
            If tempOpened Then tabCtrl_.Enabled = True : mainAddPanel.Enabled = True : tsBtnWriteConf.Enabled = True
        End If

        ' At program start a failed read shows a critical message and End stops the whole
        ' application. On a later read the form keeps its current contents and carries on.
        If tempOpened = False Then  'чтение не удалось.  
            If isFirstStartPro = True Then
                MsgBox(" Внимание! Не удалось прочесть конфигурационнй файл (SAVE.TXT)! Выходим из программы.", MsgBoxStyle.Critical)
                End
            End If
        End If

        'сначало устанвливаем еденицы измерения в Амперах
        BlockPanel()                                                                'блокируем все поля, если они выбраны
        ' BlockPanel and this check run whether or not the read succeeded.
        CheckReadingConfWitoutReafConf()
    End Sub

    'Процедура показывает и расчитывает всё связанное с чтением конфигурации, 
    'Вывод на интерфейс данных прочитанной конф-и
    Public Sub ShowAllParmsConf()

        ' DoAndShowAdrTypMaskDevs adds POO entries to this list without clearing it, so clearing
        ' it here keeps repeated reads from piling up duplicate entries.
        listAddrPOOFLink.Items.Clear()  'сбрасываем список связанных адресов в линки

        ' Each additional panel is refreshed by its own call, from panel 0 up to the third
        ' additional panel.
        ShowActualInfPanels()           'ф-я показывает информацию по 0-м панелям
        ShowActualInfPanelsAdd1()       'ф-я показывает информацию по 1-й Доп. панели
        ShowActualInfPanelsAdd2()       'ф-я показывает информацию по 2-й Доп. панели
        ShowActualInfPanelsAdd3()       'ф-я показывает информацию по 3-й Доп. панели

        isAllChnIndFree()                       'ф-я показывает, если м. по свободности ИНДИКАТ.КАНАЛОВ без привязки ЗОНА - адрес прибора 
        ' This call must run before the mask lookups below, because they read listAddrPOOFLink and
        ' listAdrTypDevMask, which it fills.
        DoAndShowAdrTypMaskDevs()               'Заполняем чекбоксы активных
        '                                        адресо и типом прибора
        Dim maskPOO As String = ""
        ' Index 0 takes the first POO device's mask. An empty list gives "", and the link display
        ' is skipped.
        maskPOO = GetMaskaPOO_OfIndex(0)     'процедура заполняет метку ПОО
        If maskPOO <> "" Then
            ShowDevsLinckNotLinkPOO(maskPOO) 'процедура показывает поиск подключенных адресов к панели прочитанной конфигурации
        End If

        ShowKeys()

        Dim maskKey As String = ""
        ' The key mask is read only after ShowKeys. GetMaskaKey_OfAdrKey returns "" while listKey
        ' has no items, which skips the channel marking.
        maskKey = GetMaskaKey_OfAdrKey(0)
        If maskKey <> "" Then
            ShowChIndLinckNotLinckWithKey(maskKey) 'показываем к кому подключились не подключившилмя индикатор. каналы
        End If

        ' Selecting the first device gives the device-related controls a current item whenever at
        ' least one device was read.
        If listAdrTypDevMask.Items.Count > 0 Then
            listAdrTypDevMask.SelectedIndex = 0
        End If

        Dim nR, i, idxC As Integer
        ' Resets all 7 by 4 relay slots to unassigned before they are rebuilt from the
        ' configuration. timeWorkCC is reset to 1, while the type code and delay are reset to 0.
        For nR = 0 To 6
            For i = 0 To 3
                arrRelayModul_SwitchChans(nR, i).numRelayModul = -1
                arrRelayModul_SwitchChans(nR, i).numRelayInRelayModul = -1
                arrRelayModul_SwitchChans(nR, i).codeTypeCC = 0
                arrRelayModul_SwitchChans(nR, i).delayTripCC = 0
                arrRelayModul_SwitchChans(nR, i).timeWorkCC = 1
                arrRelayModul_SwitchChans(nR, i).isFree = True
            Next
        Next
        listboxFreeCC.Items.Clear()

        idxC = 0
        ' Each device address whose type is typeRele takes the next row, holding the module's
        ' address and relay numbers 1 to 4. With relay devices at addresses 3 and 7, row 0 becomes
        ' (3,1)..(3,4) and row 1 becomes (7,1)..(7,4). The type, delay and work-time fields keep
        ' their reset values.
        For i = 1 To maxNumDevice
            If configDateDevice.sectionConctDevice(i - 1).typeDev = typeRele Then
                For nR = 0 To 3
                    'Номер Реле модуля (MJ/RM)
                    arrRelayModul_SwitchChans(idxC, nR).numRelayModul = i
                    'Номер реле в РМ/MJ -за кол-вом реле в RM
                    arrRelayModul_SwitchChans(idxC, nR).numRelayInRelayModul = nR + 1
                Next
                ' idxC ends as the number of relay devices found, and it is compared with
                ' maxCountRM_MJ after the loop.
                idxC += 1
            End If
        Next
        'Проверка на избыточность рел модуля
        If idxC > maxCountRM_MJ Then MsgBox(" Внимание! В конфигурации прочитано более " + CStr(maxCountRM_MJ) + ", мах-го допустимого числа блоков реле!", MsgBoxStyle.Critical)

        'показываем все выделенные 
        ShowChanelsComm()

        'делаем по индексу выбранной цепи управления, для проверки если цепь связанна то выводим канал-ы инд.   
        Dim MaskFCC, maskChCmm, strFndChCmm As String
        Dim delayCC As String
        MaskFCC = ""
        delayCC = ""
        ' CStr of an unselected item gives "", so the lookup below gets an empty name when nothing
        ' is selected in listboxFixedCC.
        strFndChCmm = CStr(listboxFixedCC.SelectedItem)
        If listboxFixedCC.Items.Count > 0 Then

            'показываем все выделенные 
            GetMaskaChComm_OfFixedChComm(strFndChCmm, MaskFCC, delayCC)

            If MaskFCC <> "" Then
                'показываем к кому подключились не подключившилмя индикатор. каналы
                ShowChIndLinckNotLinckWithChComm(MaskFCC)
            End If
        End If
        ' The type list stays disabled until a fixed control circuit is selected.
        If listboxFixedCC.SelectedIndex <= -1 Then
            listboxTypeCC.Enabled = False
        Else
            listboxTypeCC.Enabled = True
        End If

        ' AndAlso stops before CInt when delayCC is blank, so a circuit without a delay value does
        ' not reach the conversion.
        If (Trim(delayCC) <> "") AndAlso (CInt(delayCC) > 0) Then
            npdDelayOperationCC.Enabled = True
            ' The operating-time field is enabled only when the constant-work box is unchecked;
            ' the delay field is enabled in both cases.
            If chbConstWorkCC.Checked = False Then
                npdDelayOperationCC.Enabled = True
                npdOperatingTimeCC.Enabled = True
            End If
            chbConstWorkCC.Enabled = True
        End If
    End Sub

#Region "РАБОТА С ПАНЕЛЬЮ"
    'Функция возвращает маску ключа по индексу
    Public Function GetMaskaKey_OfAdrKey(indx As Integer) As String
        ' Starts as "" and returns the key mask from arrKeysMask only while listKey has items.
        ' indx is not compared with the array's bounds.
        GetMaskaKey_OfAdrKey = ""
        If listKey.Items.Count > 0 Then
            GetMaskaKey_OfAdrKey = arrKeysMask(indx)
        End If
    End Function

    'Функция возвращает маску связности ПОО из списка по индексу
    Public Function GetMaskaPOO_OfIndex(indx As Integer) As String
        Dim iStr, tempInt As Integer
        Dim tempStr As String = ""
        GetMaskaPOO_OfIndex = ""

        ' POO items have the form "05, type, mask", and the mask is everything after the second
        ' comma. For "05, X, 1010" the commas are at 3 and 6, so Mid from 7 returns " 1010" with
        ' its leading space, which callers remove with Trim.
        If listAddrPOOFLink.Items.Count > 0 Then
            tempStr = CStr(listAddrPOOFLink.Items(indx))

            tempInt = InStr(tempStr, ",")
            ' An item with fewer than two commas returns "".
            If tempInt > 0 Then
                tempInt = InStr(tempInt + 1, tempStr, ",")
                If tempInt > 0 Then
                    GetMaskaPOO_OfIndex = Mid(tempStr, tempInt + 1)
                End If
            End If

        End If
    End Function

    'Функция возвращает маску ключа по индексу
    Public Function GetMaskaKey_OfIndex(indx As Integer) As String
        Dim iStr, tempInt As Integer
        Dim tempStr As String = ""
        GetMaskaKey_OfIndex = ""

        ' Works like GetMaskaKey_OfAdrKey: it returns "" while listKey is empty and otherwise
        ' returns arrKeysMask(indx) directly.
        If listKey.Items.Count > 0 Then
            GetMaskaKey_OfIndex = arrKeysMask(indx)
        End If
    End Function

    'Функция возвращает количество зон по типу прибора
    Public Function CalcCountZonOfTypeDev(typDev As Integer) As Integer

        ' Maps a device type code to the number of zone buttons it uses: 0 for the main panel, 1
        ' for the panel and repeater types, 3 or 4 for the listed small devices, and maxNumZone
        ' for the two large devices.
        Select Case typDev
            Case typeMainPanel      '- главная панель для кнопок
                CalcCountZonOfTypeDev = 0
            Case typeAddPanel    '- дополнительная панель
                CalcCountZonOfTypeDev = 1
            Case typeVectorMP    '- ВЕТТА-МП
                CalcCountZonOfTypeDev = 1
            Case typeVectorMPRepeater    '- ВЕТТА-МП - Повторитель
                CalcCountZonOfTypeDev = 1

            Case typeVectorMR    '- ВЕТТА-МР
                CalcCountZonOfTypeDev = 1
            Case typeVectorMRRepeater    '- ВЕТТА-МР - Повторитель
                CalcCountZonOfTypeDev = 1
            Case typeRele    '- ВЕТТА-РМ-8
                CalcCountZonOfTypeDev = 1
            Case typeImitatorPPKP      '- ВЕТТА-49 симулятор ППКП
                CalcCountZonOfTypeDev = 3
            Case typeVctAr2015
                CalcCountZonOfTypeDev = maxNumZone
            Case typeVctr_116
                CalcCountZonOfTypeDev = maxNumZone    '- ВЕКТОР р.116
            Case typeVctAlert_114
                CalcCountZonOfTypeDev = 4              '- ВЕКТОР АЛЕРТ р 114
            Case typeBlockWireSignProtect
                CalcCountZonOfTypeDev = 3    '- Приборы БРСЗ, блок релейный сигнально-защитный

            ' Any code not listed, typeReserve included, returns -1. EndableZonDevNew has no case
            ' for -1, so a -1 count leaves every zone button hidden.
            Case Else
                CalcCountZonOfTypeDev = -1
        End Select

    End Function

    ''' <summary>
    ''' Hides all 52 zone buttons first, then shows the first N of them. Only N of 1, 3, 4, 9, 16,
    ''' 18 and maxNumZone show anything. 0 and any other value leave every button hidden.
    ''' </summary>
    Public Sub EndableZonDevNew(numZonDev As Integer)

        ClearZones()

        Select Case numZonDev

            Case 0
                Exit Sub
            Case 1    '- ВЕКТОР-16 Расширеный
                zn0Vc2015_.Visible = True
            Case 3 '- ВЕКТОР рел. 116 трех канальный
                zn0Vc2015_.Visible = True
                zn1Vc2015_.Visible = True
                zn2Vc2015_.Visible = True

            Case 4 '- ВЕКТОР АЛЕРТ рел. 114 четырех канальный
                zn0Vc2015_.Visible = True
                zn1Vc2015_.Visible = True
                zn2Vc2015_.Visible = True
                zn3Vc2015_.Visible = True

            Case 9    '- Приборы ВЕТТА-РМ-8 (8 каналов релейных)
                zn0Vc2015_.Visible = True
                zn1Vc2015_.Visible = True
                zn2Vc2015_.Visible = True
                zn3Vc2015_.Visible = True
                zn4Vc2015_.Visible = True
                zn5Vc2015_.Visible = True
                zn6Vc2015_.Visible = True
                zn7Vc2015_.Visible = True
                zn8Vc2015_.Visible = True

            Case 16    '- ВЕКТОР-р.16
                zn0Vc2015_.Visible = True
                zn1Vc2015_.Visible = True
                zn2Vc2015_.Visible = True
                zn3Vc2015_.Visible = True
                zn4Vc2015_.Visible = True
                zn5Vc2015_.Visible = True
                zn6Vc2015_.Visible = True
                zn7Vc2015_.Visible = True
                zn8Vc2015_.Visible = True
                zn9Vc2015_.Visible = True
                zn10Vc2015_.Visible = True
                zn11Vc2015_.Visible = True
                zn12Vc2015_.Visible = True
                zn13Vc2015_.Visible = True
                zn14Vc2015_.Visible = True
                zn15Vc2015_.Visible = True

            Case 18    ' - ВЕКТОР-р.116
                zn0Vc2015_.Visible = True
                zn1Vc2015_.Visible = True
                zn2Vc2015_.Visible = True
                zn3Vc2015_.Visible = True
                zn4Vc2015_.Visible = True
                zn5Vc2015_.Visible = True
                zn6Vc2015_.Visible = True
                zn7Vc2015_.Visible = True
                zn8Vc2015_.Visible = True
                zn9Vc2015_.Visible = True
                zn10Vc2015_.Visible = True
                zn11Vc2015_.Visible = True
                zn12Vc2015_.Visible = True
                zn13Vc2015_.Visible = True
                zn14Vc2015_.Visible = True
                zn15Vc2015_.Visible = True
                zn16Vc2015_.Visible = True
                zn17Vc2015_.Visible = True

            ' Select Case takes the first matching case, so this branch runs only when maxNumZone
            ' differs from every count listed above it.
            Case maxNumZone    ' - ВС-ПК 2015, ВЕКТОР-116 (52 зоны)
                ' Each button is found by name among panelZones' direct children; for j = 7 the
                ' key is "zn7Vc2015_". A button placed anywhere other than directly in panelZones
                ' would not be found by this lookup.
                For j As Integer = 0 To maxNumZone - 1 : panelZones.Controls("zn" & j & "Vc2015_").Visible = True : Next
        End Select

    End Sub

    'Функция вычисляет - тип устройсва выбранного в метке - в виде 0,1,2,3
    Public Function CalcTypeDeviceOnScreen() As Integer
        ' Works out the type code of the device selected in listAdrTypDevMask by parsing the type
        ' text out of the selected item and matching it against the type-name constants.
        Dim strTypeDev As String = ""
        Dim indxDev, ip As Integer

        indxDev = 0

        If listAdrTypDevMask.Items.Count > 0 Then
            indxDev = listAdrTypDevMask.SelectedIndex                                             '- индекс в нашем списке

            strTypeDev = Trim(CStr(listAdrTypDevMask.Items(indxDev)))

            ' Items read "addr, type, name", so the type is the trimmed text between the first two
            ' commas. "07, T, Hall" gives "T, Hall" after the first comma and then "T". An
            ' additional panel with a bad address still yields its bare type name, because the
            ' warning it gets comes after a later comma.
            ip = InStr(strTypeDev, ",")
            If ip > 0 Then

                strTypeDev = Trim(Mid(strTypeDev, ip + 1))
                ip = InStr(strTypeDev, ",")
                If ip > 0 Then

                    strTypeDev = Trim(Mid(strTypeDev, 1, ip - 1))
                End If

            End If

            Select Case strTypeDev
                Case typeReserveStr      '- Резерв
                    CalcTypeDeviceOnScreen = typeReserve
                    Exit Function
                Case typeMainPanelStr     '- Главная панель
                    CalcTypeDeviceOnScreen = typeMainPanel
                    Exit Function
                Case typeAddPanelStr    '- Доп панеди
                    CalcTypeDeviceOnScreen = typeAddPanel
                    Exit Function
                Case typeVectorMPStr    '- ВЕТТА-МП - 5
                    CalcTypeDeviceOnScreen = typeVectorMP
                    Exit Function
                Case typeVectorMPRepeaterStr
                    CalcTypeDeviceOnScreen = typeVectorMPRepeater     '- ВЕТТА-МП - Повторитель 6
                    Exit Function
                Case typeVectorMRStr    '- ВЕТТА-МΡ - 7
                    CalcTypeDeviceOnScreen = typeVectorMR
                    Exit Function
                Case typeVectorMRRepeaterStr    '- ВЕТТА-МΡ - Повторитель - 8
                    CalcTypeDeviceOnScreen = typeVectorMRRepeater
                    Exit Function
                Case typeReleStr    '- ВЕТТА-РЕЛЕ ВЕТТА-РМ - 9
                    CalcTypeDeviceOnScreen = typeRele
                    Exit Function
                Case typeImitatorPPKPStr    '- ВЕТТА-49 Симулятор ППКП - 49
                    CalcTypeDeviceOnScreen = typeImitatorPPKP
                    Exit Function
                Case typeVctAr2015Str    '- ВЕКТОР-16 - 50
                    CalcTypeDeviceOnScreen = typeVctAr2015
                    Exit Function
                Case typeVct116Str    '- ВЕКТОР р.116 - 54
                    CalcTypeDeviceOnScreen = typeVctr_116
                    Exit Function
                Case typeVctAlert2015Str    '- ВЕКТОР АЛЕРТ р.114 - 51
                    CalcTypeDeviceOnScreen = typeVctAlert_114
                    Exit Function
                Case typeBlockWireSignProtectStr    '- Приборы БРСЗ, блок релейный сигнально-защитный
                    CalcTypeDeviceOnScreen = typeBlockWireSignProtect
                    Exit Function
            End Select

            ' Text that matches none of the type names returns -1.
            CalcTypeDeviceOnScreen = -1

        Else
            ' With an empty list the function exits without assigning a value, so it returns the
            ' Integer default of 0.
            Exit Function
        End If

        Exit Function


    End Function

    ''' <summary>
    ''' Rebuilds the device list from configDateDevice. Each used address adds one "addr, type,
    ''' name" item, and the method also enables the matching additional panels, adds POO devices to
    ''' listAddrPOOFLink and loads alert groups into the eight group lists.
    ''' </summary>
    Public Sub DoAndShowAdrTypMaskDevs()
        Dim st_Adr, st_Name As String
        Dim k As Integer
        Dim adrMaskNum As String = ""

        ' listAddrPOOFLink is not cleared here, because ShowAllParmsConf clears it before calling
        ' this method.
        lboxGroupsAlerts0.Items.Clear()
        lboxGroupsAlerts1.Items.Clear()
        lboxGroupsAlerts2.Items.Clear()
        lboxGroupsAlerts3.Items.Clear()
        lboxGroupsAlerts4.Items.Clear()
        lboxGroupsAlerts5.Items.Clear()
        lboxGroupsAlerts6.Items.Clear()
        lboxGroupsAlerts7.Items.Clear()
        listAdrTypDevMask.Items.Clear()

        st_Adr = ""
        st_Name = ""
        For k = 0 To maxNumDevice - 1
            ' A typeDev of -1 marks an unused address, which gets no list item.
            If configDateDevice.sectionConctDevice(k).typeDev <> -1 Then
                st_Adr = CStr(k + 1)
                ' Addresses are written with two digits up to 9, so k = 4 gives "05" and k = 11
                ' gives "12". The addPanl comparisons below depend on this text form.
                If k < 9 Then
                    st_Adr = "0" & CStr(k + 1)
                End If

                Select Case configDateDevice.sectionConctDevice(k).typeDev
                    Case typeReserve  '- ВЕТТА-Другие
                        st_Name = typeReserveStr
                    Case typeMainPanel   '- Главная панель ВЕТТА
                        st_Name = typeMainPanelStr
                    Case typeAddPanel   '- 2-я панель
                        st_Name = typeAddPanelStr
                        ' Additional panels are identified by their address text. Each panel has
                        ' two accepted addresses, and any other address keeps the type name but
                        ' adds a warning to it.
                        Select Case st_Adr
                            Case addPanl1, addPanl1_2
                                AddPanel1.Enabled = True
                                AddPanelForKeys1.Enabled = True
                            Case addPanl2, addPanl2_2
                                AddPanel2.Enabled = True
                                AddPanelForKeys2.Enabled = True
                            Case addPanl3, addPanl3_2
                                AddPanel3.Enabled = True
                                AddPanelForKeys3.Enabled = True
                            Case Else
                                st_Name = st_Name & ", адрес Дополнительная панель не корретный! "
                        End Select
                    Case typeVectorMP   '- ВЕТТА-МП
                        st_Name = typeVectorMPStr
                    Case typeVectorMPRepeater   '- ВЕТТА-МП - Повторитель
                        st_Name = typeVectorMPRepeaterStr
                    Case typeVectorMR   '- ВЕТТА-МР
                        st_Name = typeVectorMRStr
                    Case typeVectorMRRepeater   '- ВЕТТА-МР - Повторитель
                        st_Name = typeVectorMRRepeaterStr
                    Case typeRele   '- ВЕТТА-РЕЛЕ ВЕТТА-РМ 
                        st_Name = typeReleStr
                    Case typeImitatorPPKP   '- Приборы ВЕТТА-49 (Симулятор ППКП)
                        st_Name = typeImitatorPPKPStr               '- Код прибора ВЕТТА-49
                    Case typeVctAr2015   '- Приборы ВЕКТОР-ЛКИ-16
                        st_Name = typeVctAr2015Str
                    Case typeVctr_116
                        st_Name = typeVct116Str '- Приборы ВЕКТОР р.116
                    Case typeVctAlert_114   '- Приборы ВЕКТОР АЛЕРТ р.114
                        st_Name = typeVctAlert2015Str
                    Case typeBlockWireSignProtect   '- Приборы БРСЗ, блок релейный сигнально-защитный
                        st_Name = typeBlockWireSignProtectStr
                End Select
                ' POO devices get fixed type text and an extra item in listAddrPOOFLink that ends
                ' with their POO mask. GetMaskaPOO_OfIndex reads that mask back.
                If (configDateDevice.sectionConctDevice(k).typeDev = typeVectorMP) Then
                    listAdrTypDevMask.Items.Add(st_Adr & ", ВЕТТА-МП (в режиме ПОО)")
                    listAddrPOOFLink.Items.Add(st_Adr & ", ВЕТТА-МП (в режиме ПОО), " & configDateDevice.sectionConctDevice(k).maskForPOO)
                ElseIf (configDateDevice.sectionConctDevice(k).typeDev = typeVectorMR) Then
                    listAdrTypDevMask.Items.Add(st_Adr & ", ВЕТТА-МР (в режиме ПОО)")
                    listAddrPOOFLink.Items.Add(st_Adr & ", ВЕТТА-МР (в режиме ПОО), " & configDateDevice.sectionConctDevice(k).maskForPOO)
                Else
                    listAdrTypDevMask.Items.Add(st_Adr & ", " & st_Name)
                End If

                ' Only type codes from typeImitatorPPKP to typeVctr_116 get alert groups, and
                ' excludingNumTypeDevice is skipped even when it lies in that range.
                If (configDateDevice.sectionConctDevice(k).typeDev >= typeImitatorPPKP) And (configDateDevice.sectionConctDevice(k).typeDev <= typeVctr_116) And (configDateDevice.sectionConctDevice(k).typeDev <> excludingNumTypeDevice) Then
                    LoadGroupAlertToScreen(st_Adr & ", " & st_Name, configDateDevice.sectionConctDevice(k).groupNumNotific)
                End If

                ' The device name is appended to the item just added, which gives the final "addr,
                ' type, name" form that CalcTypeDeviceOnScreen parses.
                listAdrTypDevMask.Items(listAdrTypDevMask.Items.Count - 1) = listAdrTypDevMask.Items(listAdrTypDevMask.Items.Count - 1) & ", " + configDateDevice.sectionConctDevice(k).name
            End If
        Next

    End Sub

    ''' <summary>
    ''' Splits the devices at addresses 1 to 40 into two lists according to whether the given POO
    ''' mask links them.
    ''' </summary>
    Public Sub ShowDevsLinckNotLinkPOO(mask As String)
        listAddrDevLink.Items.Clear()
        listAddrDevUnlink.Items.Clear()

        Dim st_Adr, st_Type As String
        Dim k As Integer

        st_Adr = ""
        st_Type = ""
        ' The loop covers the first 40 addresses, whatever value maxNumDevice has.
        For k = 0 To 39
            If configDateDevice.sectionConctDevice(k).typeDev <> -1 Then
                st_Adr = CStr(k + 1)
                If k < 9 Then
                    st_Adr = "0" & CStr(k + 1)
                End If
                Select Case configDateDevice.sectionConctDevice(k).typeDev
                    Case typeMainPanel   '- Главная панель ВЕТТА
                        st_Type = typeMainPanelStr
                    Case typeAddPanel   '- 2-я панель
                        st_Type = typeAddPanelStr
                        ' Here only the first address of each additional panel is accepted; any
                        ' other address gets the incorrect-address suffix.
                        Select Case st_Adr
                            Case addPanl1
                            Case addPanl2
                            Case addPanl3
                            Case Else
                                st_Type = st_Type + ",адрес не корректный (" + st_Adr + ")"
                        End Select
                    Case typeVectorMP   '- ВЕТТА-МП
                        st_Type = typeVectorMPStr
                    Case typeVectorMPRepeater   '- ВЕТТА-МП - Повторитель
                        st_Type = typeVectorMPRepeaterStr
                    Case typeVectorMR   '- ВЕТТА-МР
                        st_Type = typeVectorMRStr
                    Case typeVectorMRRepeater   '- ВЕТТА-МР - Повторитель
                        st_Type = typeVectorMRRepeaterStr
                    Case typeRele   '- ВЕТТА-РЕЛЕ ВЕТТА-РМ
                        st_Type = typeReleStr

                    Case typeImitatorPPKP   '- Приборы ВЕТТА-49 (Симулятор ППКП)
                        st_Type = typeImitatorPPKPStr               '- Код прибора ВЕТТА-49
                    Case typeVctAr2015
                        st_Type = typeVctAr2015Str '- Приборы ВЕКТОР-ЛКИ 16
                    Case typeVctr_116
                        st_Type = typeVct116Str   '- Приборы ВЕКТОР р.116
                    Case typeVctAlert_114
                        st_Type = typeVctAlert2015Str   '- Приборы ВЕКТОР АЛЕРТ р.114
                    Case typeBlockWireSignProtect   '- Приборы БРСЗ, блок релейный сигнально-защитный
                        st_Type = typeBlockWireSignProtectStr

                End Select

                ' The POO devices themselves, VectorMP and VectorMR, are left out of both lists.
                If (configDateDevice.sectionConctDevice(k).typeDev <> typeVectorMP) And (configDateDevice.sectionConctDevice(k).typeDev <> typeVectorMR) Then
                    ' Trim removes the leading space that GetMaskaPOO_OfIndex leaves on the mask;
                    ' k is the zero-based address.
                    If IsDevLinckPoo(k, Trim(mask)) = True Then                            'процедура проверяет связан ли Адр прибора "k" к ПОО
                        listAddrDevLink.Items.Add(st_Adr & ", " & st_Type)
                    Else
                        listAddrDevUnlink.Items.Add(st_Adr & ", " & st_Type)
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Marks which of the 200 indicator channels the given key mask links, setting each channel's
    ''' colour in ColorChnIndLinkKeys and its flag in ISChnIndLinkKeys.
    ''' </summary>
    Public Sub ShowChIndLinckNotLinckWithKey(mask As String)
        Dim tempStr As String = ""
        Dim k As Integer

        ' The second loop only sets flags to True, so this reset is what clears flags left over
        ' from the previous key.
        For k = 0 To 199
            'для РЕЛЕ-ЛКИ
            ColorChnIndLinkKeys(k) = colorOff
            ISChnIndLinkKeys(k) = False

        Next
        For k = 0 To 199
            'для РЕЛЕ-ЛКИ
            If IsDevLinckPoo(k, Trim(mask)) = True Then                            'процедура проверяет связан ли Адр прибора "k" к ПОО
                ' Channel k counts as linked when IsDevLinckPoo reports position k as set in the
                ' mask, the same test used for device addresses.
                ColorChnIndLinkKeys(k) = colorSelChnIndOfKeys
                ISChnIndLinkKeys(k) = True
            Else
                ColorChnIndLinkKeys(k) = colorOff
            End If
        Next
    End Sub

    'Процедура отмечает индикаторные каналы, связанные с цепью управления по маске
    Public Sub ShowChIndLinckNotLinckWithRele(mask As String)
        ' Works like ShowChIndLinckNotLinckWithKey but writes to the control-circuit arrays
        ' ColorChnIndLinkChComm and ISChnIndLinkChComm.
        Dim tempStr As String = ""
        Dim k As Integer

        ' Clears every channel's flag first, because the marking loop below never sets a flag back
        ' to False.
        For k = 0 To 199
            'для РЕЛЕ-ЛКИ
            ColorChnIndLinkChComm(k) = colorOff
            ISChnIndLinkChComm(k) = False

        Next
        For k = 0 To 199
            'для РЕЛЕ-ЛКИ
            If IsDevLinckPoo(k, Trim(mask)) = True Then                            'процедура проверяет связан ли Адр прибора "k" к ПОО
                ColorChnIndLinkChComm(k) = colorSelChnIndOfKeys
                ISChnIndLinkChComm(k) = True
            Else
                ColorChnIndLinkChComm(k) = colorOff
            End If
        Next
    End Sub


#End Region

    ''' <summary>
    ''' Sets the 50 main-panel lamps, CI1 to CI50, to colorOff. The lines are in panel layout order,
    ''' which has no effect on the result.
    ''' </summary>
    Public Sub DelShowLightChanlsMainPanel()
        'Всю индикацию выключаем КИ
        'рисуем индикаторы 1 - го этажа
        CI1.BackColor = colorOff
        CI2.BackColor = colorOff
        CI3.BackColor = colorOff
        CI4.BackColor = colorOff
        CI5.BackColor = colorOff
        CI6.BackColor = colorOff
        CI7.BackColor = colorOff
        CI8.BackColor = colorOff
        CI9.BackColor = colorOff
        CI10.BackColor = colorOff
        CI20.BackColor = colorOff
        CI19.BackColor = colorOff
        CI18.BackColor = colorOff
        CI17.BackColor = colorOff
        CI16.BackColor = colorOff
        CI15.BackColor = colorOff
        CI30.BackColor = colorOff
        CI29.BackColor = colorOff
        CI28.BackColor = colorOff
        CI27.BackColor = colorOff
        CI26.BackColor = colorOff
        CI25.BackColor = colorOff
        CI24.BackColor = colorOff
        CI23.BackColor = colorOff
        CI22.BackColor = colorOff
        CI21.BackColor = colorOff
        CI40.BackColor = colorOff
        CI39.BackColor = colorOff
        CI38.BackColor = colorOff
        CI37.BackColor = colorOff
        CI36.BackColor = colorOff
        CI35.BackColor = colorOff
        CI34.BackColor = colorOff
        CI33.BackColor = colorOff
        CI32.BackColor = colorOff
        CI31.BackColor = colorOff
        CI14.BackColor = colorOff
        CI13.BackColor = colorOff
        CI12.BackColor = colorOff
        CI11.BackColor = colorOff
        CI50.BackColor = colorOff
        CI49.BackColor = colorOff
        CI48.BackColor = colorOff
        CI47.BackColor = colorOff
        CI46.BackColor = colorOff
        CI45.BackColor = colorOff
        CI44.BackColor = colorOff
        CI43.BackColor = colorOff
        CI42.BackColor = colorOff
        CI41.BackColor = colorOff
    End Sub

    ''' <summary>
    ''' Sets lamps CI51 to CI100 on the first additional panel to colorOff.
    ''' </summary>
    Public Sub DelShowLightChanlsAddPanel1()
        'рисуем индикаторы 2 - го этажа
        CI100.BackColor = colorOff
        CI99.BackColor = colorOff
        CI98.BackColor = colorOff
        CI97.BackColor = colorOff
        CI96.BackColor = colorOff
        CI95.BackColor = colorOff
        CI94.BackColor = colorOff
        CI93.BackColor = colorOff
        CI92.BackColor = colorOff
        CI91.BackColor = colorOff
        CI90.BackColor = colorOff
        CI89.BackColor = colorOff
        CI88.BackColor = colorOff
        CI87.BackColor = colorOff
        CI86.BackColor = colorOff
        CI85.BackColor = colorOff
        CI84.BackColor = colorOff
        CI83.BackColor = colorOff
        CI82.BackColor = colorOff
        CI81.BackColor = colorOff
        CI80.BackColor = colorOff
        CI79.BackColor = colorOff
        CI78.BackColor = colorOff
        CI77.BackColor = colorOff
        CI76.BackColor = colorOff
        CI75.BackColor = colorOff
        CI74.BackColor = colorOff
        CI73.BackColor = colorOff
        CI72.BackColor = colorOff
        CI71.BackColor = colorOff
        CI70.BackColor = colorOff
        CI69.BackColor = colorOff
        CI68.BackColor = colorOff
        CI67.BackColor = colorOff
        CI66.BackColor = colorOff
        CI65.BackColor = colorOff
        CI64.BackColor = colorOff
        CI63.BackColor = colorOff
        CI62.BackColor = colorOff
        CI61.BackColor = colorOff
        CI60.BackColor = colorOff
        CI59.BackColor = colorOff
        CI58.BackColor = colorOff
        CI57.BackColor = colorOff
        CI56.BackColor = colorOff
        CI55.BackColor = colorOff
        CI54.BackColor = colorOff
        CI53.BackColor = colorOff
        CI52.BackColor = colorOff
        CI51.BackColor = colorOff
    End Sub
    ''' <summary>
    ''' Sets lamps CI101 to CI150 on the second additional panel to colorOff.
    ''' </summary>
    Public Sub DelShowLightChanlsAddPanel2()
        CI150.BackColor = colorOff
        CI149.BackColor = colorOff
        CI148.BackColor = colorOff
        CI147.BackColor = colorOff
        CI146.BackColor = colorOff
        CI145.BackColor = colorOff
        CI144.BackColor = colorOff
        CI143.BackColor = colorOff
        CI142.BackColor = colorOff
        CI141.BackColor = colorOff
        CI140.BackColor = colorOff
        CI139.BackColor = colorOff
        CI138.BackColor = colorOff
        CI137.BackColor = colorOff
        CI136.BackColor = colorOff
        CI135.BackColor = colorOff
        CI134.BackColor = colorOff
        CI133.BackColor = colorOff
        CI132.BackColor = colorOff
        CI131.BackColor = colorOff
        CI130.BackColor = colorOff
        CI129.BackColor = colorOff
        CI128.BackColor = colorOff
        CI127.BackColor = colorOff
        CI126.BackColor = colorOff
        CI125.BackColor = colorOff
        CI124.BackColor = colorOff
        CI123.BackColor = colorOff
        CI122.BackColor = colorOff
        CI121.BackColor = colorOff
        CI120.BackColor = colorOff
        CI119.BackColor = colorOff
        CI118.BackColor = colorOff
        CI117.BackColor = colorOff
        CI116.BackColor = colorOff
        CI115.BackColor = colorOff
        CI114.BackColor = colorOff
        CI113.BackColor = colorOff
        CI112.BackColor = colorOff
        CI111.BackColor = colorOff
        CI110.BackColor = colorOff
        CI109.BackColor = colorOff
        CI108.BackColor = colorOff
        CI107.BackColor = colorOff
        CI106.BackColor = colorOff
        CI105.BackColor = colorOff
        CI104.BackColor = colorOff
        CI103.BackColor = colorOff
        CI102.BackColor = colorOff
        CI101.BackColor = colorOff
    End Sub

    ''' <summary>
    ''' Switches off channels CI151 to CI200 on the third added panel.
    ''' </summary>
    Public Sub DelShowLightChanlsAddPanel3()
        CI200.BackColor = colorOff
        CI199.BackColor = colorOff
        CI198.BackColor = colorOff
        CI197.BackColor = colorOff
        CI196.BackColor = colorOff
        CI195.BackColor = colorOff
        CI194.BackColor = colorOff
        CI193.BackColor = colorOff
        CI192.BackColor = colorOff
        CI191.BackColor = colorOff
        CI190.BackColor = colorOff
        CI189.BackColor = colorOff
        CI188.BackColor = colorOff
        CI187.BackColor = colorOff
        CI186.BackColor = colorOff
        CI185.BackColor = colorOff
        CI184.BackColor = colorOff
        CI183.BackColor = colorOff
        CI182.BackColor = colorOff
        CI181.BackColor = colorOff
        CI180.BackColor = colorOff
        CI179.BackColor = colorOff
        CI178.BackColor = colorOff
        CI177.BackColor = colorOff
        CI176.BackColor = colorOff
        CI175.BackColor = colorOff
        CI174.BackColor = colorOff
        CI173.BackColor = colorOff
        CI172.BackColor = colorOff
        CI171.BackColor = colorOff
        CI170.BackColor = colorOff
        CI169.BackColor = colorOff
        CI168.BackColor = colorOff
        CI167.BackColor = colorOff
        CI166.BackColor = colorOff
        CI165.BackColor = colorOff
        CI164.BackColor = colorOff
        CI163.BackColor = colorOff
        CI162.BackColor = colorOff
        CI161.BackColor = colorOff
        CI160.BackColor = colorOff
        CI159.BackColor = colorOff
        CI158.BackColor = colorOff
        CI157.BackColor = colorOff
        CI156.BackColor = colorOff
        CI155.BackColor = colorOff
        CI154.BackColor = colorOff
        CI153.BackColor = colorOff
        CI152.BackColor = colorOff
        CI151.BackColor = colorOff
    End Sub

    ''' <summary>
    ''' Highlights one zone button by darkening its colour: Peru becomes SaddleBrown and Gray
    ''' becomes DarkGray, while any other colour stays as it is.
    ''' </summary>
    Private Sub SelectZone(ByVal indxZone As Integer)
        ' Both lookups are by name among direct children, so panelZones must sit directly on
        ' tabCtrlConf. For indxZone = 12 the button key is "zn12Vc2015_".
        curObject = Me.tabCtrlConf.Controls("panelZones")
        curObject = curObject.Controls("zn" & indxZone & "Vc2015_")
        If CType(curObject.backColor, Drawing.Color) = Drawing.Color.Peru Then
            curObject.backColor = Drawing.Color.SaddleBrown
        ElseIf CType(curObject.backColor, Drawing.Color) = Drawing.Color.Gray Then
            curObject.backColor = Drawing.Color.DarkGray
        End If
    End Sub
End Class
