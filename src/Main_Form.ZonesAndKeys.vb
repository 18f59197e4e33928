Option Strict Off
Option Explicit On

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    'коды приборов (подробности см. таблицу зон содержания приборов в файле base_main_res.xls)


    'обобщенный номер зоны приборов (см. таблицу зон содержания приборов в файле base_main_res.xls)

    '**************************************************************************************************************************************************

    Public Function TransGeneralZonToNumZon() As Integer
        'ф-ция заменяет номер обобщенной зоны вида 'Z*' в номер зоны приборов по файлу таблицы   'base_main_res.xls   
        'для использования в инф. табло
        '---------------------
        'точки подключения обобщенных зон для приборов прописаны в файле base_main_res.xls   ( прибор<->приб. - аппарат)
        'данная табл-я =  
        '          арр220 -> – зона 21
        '          Вектор-55 -> – зона 22
        '          АР80-32-16(ПС-32-16-А-12.1-М) -> – зона 51
        '          АР80 - > – зона 4
        '      обобщенные зоны могут иметь вид ... 
        '          ZNN  , где NN -  общий номер зоны N данной панели подключения 
        '          ZNND , где NN -  общий номер зоны N данной панели подключения ,D - лампа блокировки 
        '          ZNNK , где NN -  общий номер зоны N данной панели подключения ,K - лампа блокировки 
        '-----------------------
        'К примеру: в приборе АР220 общий номер зоны - 21 и лампы блокировки ‘Р21D’,‘Р21K’.  
        Dim j As Integer = -1
        Dim numDev As Integer
        Dim numbGenZon As Integer
        Dim typeDev As Integer          'тип прибора
        numDev = 0
        numbGenZon = 0
        typeDev = 0
        For j = 1 To maxNumChanlIndc
            ' Only rows still holding the literal "Z*" or "z*" are resolved. A resolved row
            ' becomes e.g. "Z21" and is not matched on later calls. Rows whose device type has no
            ' mapping keep "Z*".
            If PrjConstants.configDateDevice.sectionChInd(j - 1).adrZone = zoneTotalStr Or PrjConstants.configDateDevice.sectionChInd(j - 1).adrZone = "z*" Then     'адрес прибора
                ' The address has the form "D<number>". The text after the first character must
                ' parse as an integer, and the device number is 1-based in sectionConctDevice.
                numDev = CInt(Mid(Trim(PrjConstants.configDateDevice.sectionChInd(j - 1).adrDev), 2))   'вычл. номер прибора 

                numbGenZon = typeunKnownDevice
                ' Under Option Strict Off the trimmed type text is compared numerically with each
                ' Case value. A type with no matching case leaves numbGenZon at the unknown
                ' marker.
                Select Case Trim(PrjConstants.configDateDevice.sectionConctDevice(numDev - 1).typeDev)
                    Case 53     'AP220 (typeDev = 53) 
                        If Trim(PrjConstants.configDateDevice.sectionConctDevice(numDev - 1).subTypeDev) = "20" Then     'АР220-32-8
                            numbGenZon = numGeneralZoneAP220
                        ElseIf Trim(PrjConstants.configDateDevice.sectionConctDevice(numDev - 1).subTypeDev) = "50" Then     'Вектор-50 (АР80-32-16)
                            numbGenZon = 51
                        End If

                    Case 50     'Вектор -50/55
                        ' Type 50 maps to the Vector zone only for subtypes 20..29. The subtype
                        ' text must be numeric for CInt.
                        If CInt(Trim(PrjConstants.configDateDevice.sectionConctDevice(numDev - 1).subTypeDev)) >= 20 And CInt(Trim(PrjConstants.configDateDevice.sectionConctDevice(numDev - 1).subTypeDev)) <= subTypeVctr_120_typ50MaxSubTyp Then     '
                            numbGenZon = numGeneralZoneVector120
                        End If
                    Case typeVctr_120_typ55
                        ' Type 55 maps to the Vector zone for subtypes 0..39.
                        If CInt(Trim(PrjConstants.configDateDevice.sectionConctDevice(numDev - 1).subTypeDev)) >= 0 And CInt(Trim(PrjConstants.configDateDevice.sectionConctDevice(numDev - 1).subTypeDev)) <= subTypeVctr_120_typ55MaxSubTyp2 Then     '
                            numbGenZon = numGeneralZoneVector120
                        End If

                    Case 51     'АР80 (typeDev = 51)
                        numbGenZon = 4
                    Case typeunKnownDevice
                End Select
                'присвоим номер зоны в файл Inf_board
                If numbGenZon <> typeunKnownDevice Then
                    ' Pads single-digit zones to two digits: 4 gives "Z04", 21 gives "Z21" and 51
                    ' gives "Z51".
                    If Trim(numbGenZon).Length = 1 Then
                        PrjConstants.configDateDevice.sectionChInd(j - 1).adrZone = "Z0" & numbGenZon
                    Else
                        PrjConstants.configDateDevice.sectionChInd(j - 1).adrZone = "Z" & numbGenZon
                    End If
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns 0 unless the device is type 53 with subtype "20" (gives 21) or "50" (gives 51).
    ''' Every other listed type only stops matching and keeps 0.
    ''' </summary>
    Public Function GetNumGeneralizedZone(ByVal typeDev As Integer, ByVal subTypeDev As Integer, indChInd As Integer) As Integer
        Dim numGeneralZone As Integer                'возвращаемая ф-цией обобщенная зона (см. таблицу зон содержания приборов для инф. табло
        'в файле base_main_res.xls сетка 2-я или 3-я по номерам зон )
        '--- ***************************
        'дополн. описание смотри: txtCordBuildIS.txt   в  п 10 
        'Передавать в Inf_board.xls:
        '   номер общей зоны, соответствующий приборам 
        '    Сетка точек подкл. 3 файла  base_main_res.xls, содержит приборы с несколькими выходами.
        '---
        Const numNullDev = 0                     'нулевой прибор (нет прибора)
        Const numInput = 1                       'входной проводной шлейф сигнализации
        Const numOutp = 2                       'выходной проводной шлейф сигнализации шлейф сигнализации
        Const numUnknownDev = -1                      'не известный прибор (ошибка)
        Dim adrDev As String                    'адрес прибора
        Dim numDevice As Integer                         'номер прибора 
        numGeneralZone = 0                       'возвращаемая ф-цией обобщенная зона (см. таблицу зон содержания приборов для инф. табло
        'присвоим обобщенный номер сразу на входе НО:
        numDevice = 0
        adrDev = PrjConstants.configDateDevice.sectionChInd(indChInd).adrDev
        ' With a blank address, numDevice stays 0.
        If Trim(PrjConstants.configDateDevice.sectionChInd(indChInd).adrDev) <> "" Then 'если тек. адрес прибора задан, сразу на входе НО определим номер общей зоны
            numDevice = CInt(Mid(Trim(PrjConstants.configDateDevice.sectionChInd(indChInd).adrDev), 2))   'вычл. номер прибора 
        End If

        'присвоение  зон в зависимости от типа прибора
        Select Case Trim(PrjConstants.configDateDevice.sectionConctDevice(numDevice - 1).typeDev)
            ' Exit Function here returns 0, the default value, since the result is not yet
            ' assigned.
            Case 0     'номер прибора = 0, т.е. не подключен в системе
                Exit Function
            Case numInput     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case 2     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case 5     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case 6     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case 7     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case 8     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case 9     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case 10     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case typeTextInfDisplay     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case typeCommunicGSMOrEthernet     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case typeImitatorPPKP     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case 50     'Вектор 50, см. подтипы в типе 22 в файле base_main_res.xls в сеточке - 2
            Case typeVctr_116     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case 51     'вектор 80 или АР80
            Case 52     'текущий прибор
            Case 53     'typeDev = 53 или 36-  АР220, Переходное реле РПП, GSM-5
                If Trim(PrjConstants.configDateDevice.sectionConctDevice(numDevice - 1).subTypeDev) = "20" Then     'АР220-32-8
                    numGeneralZone = numGeneralZoneAP220
                ElseIf Trim(PrjConstants.configDateDevice.sectionConctDevice(numDevice - 1).subTypeDev) = "50" Then     'Вектор-50 (АР80-32-16)
                    numGeneralZone = 51
                End If

            Case 50     'Аппараты ситемы вектор в избранной секции  
            Case typeVctr_120_typ55     'входной шлейф сигнализации (получим номер обобщ. зоны)
            Case typeunKnownDevice     'неизвестный прибор
        End Select

        ' 0 means no general zone applies.
        GetNumGeneralizedZone = numGeneralZone
    End Function
    '***************************************************************************************************
    Private Sub DeselectAllZone()
        'Снимает выделение со всех зон в панели с зонами
        '-------------------------------------------------------------------------------------------
        Dim j As Integer                             'Вспомогательный счетчик  
        j = 0
        '     соотв. надо убрать у зоны  выделение в панели с зонами
        For j = 0 To 51
            curObject = tabCtrlConf.Controls("panelZones") 'найдем пробный объект, чтобы сравнить его характеристики
            curObject = curObject.Controls("zn" & j & "Vc2015_") 'найдем пробный объект, чтобы сравнить его характеристики
            If (curObject.backColor) = Color.SaddleBrown Then     '
                curObject.backColor = Color.Peru
            ElseIf (curObject.backColor) = Color.DarkGray Then     '
                curObject.backColor = Color.Gray
            End If
        Next j
    End Sub

    Private Sub ShowLinkChIndWithDevZone_Click(sender As Object, e As EventArgs) Handles showLinkChIndWithDevZone.Click
        'Вправо ->
        '"Нажали кнопку показа связи канала индикации с блоком и выводим номер зоны прибора , соответствующий выбранному каналу индикации.
        '---------------
        PressChanIndic_BodyProc()
    End Sub

    Private Sub ShowNewSelChanIndic(ByVal numChanInd As Integer)
        'Ф-ция вызывается:
        '   - при нажатии кнопки 'пред. канал';
        '   - при нажатии кнопки 'следующий канал';
        '   - при вводе в поле каналов индикации значения и нажатии 'Enter'
        'Выполняет:
        '   - установку цвета текущей панели канала индикации;
        '   - вывод номера зоны и адреса прибора.
        '-------------------------------------------------

        Dim newObjChInd As Object                           'тек. объект выбранной панели
        Dim newNameObj As String


        'вернем прежнему выбранному каналу индикации родной цвет:
        If channelCurrent.channelObj IsNot Nothing Then
            ' Restores the previously selected channel's own colour before another channel is
            ' chosen.
            channelCurrent.channelObj.BackColor = SetColorChInd(channelCurrent.channelObj, channelCurrent.channelNum)  'установим цвет,задавая номер обрабатываемого канала индик.
        End If
        channelCurrent.channelName = "CI" & numChanInd.ToString         ' имя новой тек. панели Common Imag = CI
        channelCurrent.channelNum = numChanInd                          'и номер новой тек. панели
        Select Case numChanInd                            ' найти объект выбранной панели
            Case 1 To 50            '1...50 =mainAddPanel
                channelCurrent.channelObj = tabCtrlConf.Controls("mainAddPanel")
            Case 51 To 100      '51...100 = AddPanel1
                channelCurrent.channelObj = tabCtrlConf.Controls("AddPanel1")
            ' Select Case takes the first matching range, so 100 is caught by 51 To 100 above and
            ' this branch serves 101..150.
            Case 100 To 150     '101..150 = AddPanel2
                channelCurrent.channelObj = tabCtrlConf.Controls("AddPanel2")
            Case 151 To maxNumChanlIndc     '151..200 = AddPanel3
                channelCurrent.channelObj = tabCtrlConf.Controls("AddPanel3")
            ' An out-of-range number only shows a message.
            Case Else
                MsgBox("ВНИМАНИЕ!  Ошибка! Задан не верный номер панели.", 16, "")
                Exit Sub
        End Select
        ' Child panels are named "CI<n>", where n is the overall channel number 1..200, not a
        ' position within the sub-panel.
        channelCurrent.channelObj = channelCurrent.channelObj.Controls(channelCurrent.channelName) 'Выбранная панель кан. индик.
        'теперь, когда выбрали текущий канал индикации, установим в нем цвет
        Try
            If Trim(configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev) <> "" Then       'проверяем, задан ли адрес прибора для панели
                ' SaddleBrown means selected with a device address, DarkGray means selected
                ' without one. DeselectAllZone undoes both.
                channelCurrent.channelObj.BackColor = Color.SaddleBrown
            Else
                channelCurrent.channelObj.BackColor = Color.DarkGray
            End If
        Catch ex As Exception
        End Try

        'сохраним инф. по установленному адрессу прибора и зоне
        totalForChInd.Text = "Канал инд." & channelCurrent.channelNum & " Прибор  " & curAdrDev.Text & " Зоны  " & curNumZone.Text
    End Sub

    Private Sub ShowLinkDevZoneWithChInd_Body()
        'Влево <-
        'Получим набор текущей предустановленной зоны и текущий адрес устройства из полей ввода,
        'на основании, которых получим номер текущего канала индикации.
        '---
        Dim strNumDev As String
        Dim NumChanelInd As Integer                             'текущий канал индикации
        Dim numZonaStr As String 
        NumChanelInd = 0
        ' Only the first two characters of the address are used, e.g. "05" becomes "D05".
        strNumDev = Mid(Trim(curAdrDev.Text), 1, 2)
        numZonaStr = Trim(curNumZone.Text)
        NumChanelInd = GetChnIndOfDevAndZone("D" + strNumDev, numZonaStr)     'текущий канал индикации

        ' -1 means no channel is linked to this device and zone.
        If NumChanelInd <> -1 Then
            ShowNewSelChanIndic(NumChanelInd)                   'установка
        End If
    End Sub

    Private Sub ShowLinkDevZoneAndChInd_Body()
        '---
        'Получим набор текущей предустановленной зоны и текущий адрес устройства  
        Dim strNumDev As String
        Dim strAdrZon As String
        Dim adrDev As String                'запись адреса прибора в control-файл
        Dim adrZone As String               'запись зоны в control-файл 
        Dim NumChanelInd As Integer         'текущий канал индикации
        Dim numZonaStr As String            'номер зоны

        adrZone = ""
        adrDev = ""

        adrDev = "D" & GetAdrDev()
        ' Uses the same padding as TransGeneralZonToNumZon, so that "4" gives "Z04" and matches
        ' stored zones exactly.
        If Trim(curNumZone.Text).Length = 1 Then           ' "Z0NN" или "Z0N" 
            adrZone = "Z0" + Trim(curNumZone.Text)
        Else
            adrZone = "Z" & Trim(curNumZone.Text)
        End If
        'сохраним инф. по установленному адрессу прибора и зоне
        ShowDevNZonChInd(Trim(curNumZone.Text), "-")

        'найдем и присвоим номер Канала Индикации coответствующий зоне и прибору
        If curAdrDev.Text <> "Текущий адрес прибора" And curNumZone.Text <> "Текущий №зоны прибора" And Trim(curAdrDev.Text).Length > 0 And Trim(curNumZone.Text).Length > 0 Then
            Dim iChIn As Integer
            For iChIn = 0 To configDateDevice.sectionChInd.Length - 1
                ' Exact text match, and the first matching channel wins. It is shown 1-based.
                If configDateDevice.sectionChInd(iChIn).adrDev = adrDev And configDateDevice.sectionChInd(iChIn).adrZone = adrZone Then
                    ShowDevNZonChInd(Trim(curNumZone.Text), iChIn + 1)
                    Exit For
                End If
            Next
        End If

        'найдем и присвоим номер Канала Индикации coответствующий зоне и прибору
        NumChanelInd = 0
        strNumDev = Mid(Trim(curAdrDev.Text), 1, 2)
        numZonaStr = Trim(curNumZone.Text)
        NumChanelInd = GetChnIndOfDevAndZone("D" + strNumDev, numZonaStr)     'текущий канал индикации

    End Sub

    Private Sub ShowLinkDevZoneWithChInd_Click(sender As Object, e As EventArgs) Handles showLinkDevZoneWithChInd.Click
        'влево
        ShowLinkDevZoneWithChInd_Body()
    End Sub

    '****************************************************************************************************

    Private Sub ShowKeys()
        'Из configDateDevice заполняет список ключей и массив масок адрессации ключей
        'Вызывается при нажатии кнопки выполнения и применения и при обновлении
        'Выводится в список listKey с форматом
        '           XXX, КОД, ФИО
        'Где:    XXX - обобщенный номер ключа, КОД - код ключа, ФИО - владелец ключа.  
        '-------------------
        Dim numKey As Integer                           'обобщенный номер ключа
        Dim strKey As String                            'строка одной записи моноблока 
        numKey = 0
        strKey = ""

        'очистим списки ключей (если там что-то было до вызова этого процесса):
        listKeyOfChnInd.Items.Clear()
        listKey.Items.Clear()
        Dim i As Integer                            'счетчик - номер мосноблока (сквозной)
        ' Locals start at 0 on every call, so masks are refilled from row 0 in the same order as
        ' the list rows.
        Dim indexKey As Integer
        Dim iCurMasSec As Integer                   'счетчик массива окон

        For i = 0 To arrKeysMask.Length - 1 'обнулим массив масок ключей
            arrKeysMask(i) = ""
        Next

        'обработка адрессации и ключей:
        For i = 0 To maxKey - 1
            If Trim(configDateDevice.sectionTM(i).keyID).Length >= 1 Then       'Проверка, если код ключа задан, то начинаем обработку
                ' The padding is chosen from the slot index but prints numKey, so it relies on
                ' numKey = i + 1. E.g. i = 8 gives "009", i = 9 gives "010", i = 98 gives "099"
                ' and i = 99 gives "100".
                If i < 9 Then                 'запись номера моноблока в список
                    strKey = "00" & configDateDevice.sectionTM(i).numKey & ", "
                ElseIf i < 99 Then
                    strKey = "0" & configDateDevice.sectionTM(i).numKey & ", "
                Else
                    strKey = configDateDevice.sectionTM(i).numKey & ", "
                End If
                listKey.Items.Add(strKey & configDateDevice.sectionTM(i).keyID & ", " & configDateDevice.sectionTM(i).FIO)

                arrKeysMask(indexKey) = configDateDevice.sectionTM(i).maskZon200bit     'запись маски моноблока в массив для дальнейшего вызова при показе адресации

                memListKey(indexKey) = strKey & configDateDevice.sectionTM(i).keyID & ", " & configDateDevice.sectionTM(i).maskZon200bit 'запись в отладочный список для проверки адрессации при тестировании

                indexKey = indexKey + 1                                             'увеличим счетчик, тем самым перейдем к следующему окну
            End If
        Next i

    End Sub

    ''' <summary>
    ''' "-" for nChnInd means no channel is known. When listAdrTypDevMask is empty, totalForDev
    ''' says that there are no devices.
    ''' </summary>
    Private Sub ShowDevNZonChInd(ByVal strZona As String, ByVal nChnInd As String)
        'сохраним инф. по установленному адрессу прибора и зоне
        Dim strNumDev As String
        strNumDev = ""
        If listAdrTypDevMask.Items.Count > 0 Then
            strNumDev = "Прибор " & labAddrDevice.Text & "  Зона " & strZona
        Else
            strNumDev = "Прибор отсутствуют в системе. " 'текущий прибор
            totalForDev.Text = strNumDev
            Exit Sub
        End If
        If Trim(nChnInd) = "-" Then
            totalForDev.Text = strNumDev
        Else
            totalForDev.Text = strNumDev & " - Канал инд. " & nChnInd
        End If
    End Sub

    Private Sub ListKey_SelectedIndexChanged(sender As Object, e As EventArgs) Handles listKey.SelectedIndexChanged
        'Оформляет панель каналов индикации при выборе ключа
        Dim strSelKey As String                 'строка выбранного ключа из списка ключей

        Dim instrPos As Integer
        strSelKey = ""

        If listKey.Items.Count > 0 Then                     'строка списка выбр. ключа
            ' With nothing selected SelectedItem is Nothing, InStr returns 0 and no mask is shown.
            strSelKey = listKey.SelectedItem
            instrPos = InStr(strSelKey, ",")
            'пошлем маску ключа на показ канала индикации в текстовые боксы
            If instrPos > 0 Then
                ' Relies on arrKeysMask being row-aligned with listKey.
                ShowChIndLinckNotLinckWithKey(arrKeysMask(listKey.SelectedIndex)) 'отметим каналы индикации прибора и показатели ячеек - указываем код маски ключа
            End If

        End If 
        ' Runs whether or not a key row was selected.
        ShowKeyLinkChnInd()                 'отметим каналы индикации текущего прибора и показатели ячеек - ничего не указываем
    End Sub

    Private Sub KeyForLinkChInd_Click(sender As Object, e As EventArgs)
        'показываем пользователю выбранную панель
        Dim i As Integer
        i = 0
        ' sender must be a Panel, or the cast throws.
        CType(sender, Panel).BackColor = Color.LightYellow
    End Sub

    Private Sub BtnSelKey(sender As Object, e As EventArgs)
        'очистка подсветки каналов индикации на всех панелях
        DelShowLightChanlsMainPanel()      'очистка панелей предварительно загоревших видеозон
        DelShowLightChanlsAddPanel1()
        DelShowLightChanlsAddPanel2()
        DelShowLightChanlsAddPanel3()
    End Sub

    Private Sub BtnAddKeyBody()
        Const maxZonas = 28      'макс. зон
        Const maxChanIndic = 200 'макс. число каналов индикации
        Const maxKeys = 256 'макс. число ключей
        Dim formValueReturnKeysChild As String        '
        Dim i As Integer                                'вспомогательный счетчик
        Dim numKey As String                            'номер ключа введенный с яч.
        Dim indNewKeySel As Integer                      'индекс нового выделенного ключа
        formValueReturnKeysChild = ""
        indNewKeySel = 0
        childKeys = New Keys                            'создание новой формы
        childKeys.ShowDialog()                          'показ формы ключей
        formValueReturnKeysChild = childKeys.Tag        'получение возвращенного значения формы

        numKey = ""
        Dim cntKeys As Integer                              'число последовательных  прочитанных ключей
        cntKeys = childKeys.keysZone.RowCount          'число последовательных  прочитанных ключей
        ' A Tag of -1 excludes the last grid row from the count.
        If formValueReturnKeysChild = -1 Then
            cntKeys = cntKeys - 1
        End If
        Dim memIndexKey As String               'номер выделенной строки списка ключей перед добавлением нового ключа
        memIndexKey = ""
        ' Continues only if at least one row remains and endBttnPrsExtForm reports 2, a successful
        ' read.
        If cntKeys = 0 Or endBttnPrsExtForm <> 2 Then    '2 - удачное чтение ключа
            Exit Sub
        End If
        For i = 0 To cntKeys - 1
            ' -1 means all maxKey slots are taken. Keys already added earlier in this loop stay
            ' added.
            indNewKeySel = FindMinNumKey()     'найдем напр. новый свободный номер устройства
            If indNewKeySel = -1 Then
                ' Style 16 shows the critical icon.
                MsgBox("Внимание! В системе уже максимальное число ключей = " & CStr(maxKey) & " ! Для ввода нового ключа, удалите один из существующих. ", 16, "")
                Exit Sub
            End If

            ' A new key always starts with an empty zone mask.
            configDateDevice.sectionTM(indNewKeySel).maskZon200bit = emptyMaska      ' emptyMaska

            ' Grid columns used: 6 is the portal card number, 5 is the key code, 3 is the owner's
            ' name. A portal value of two characters or fewer writes neither key code nor name, so
            ' the slot is listed only if it already had a key code.
            If Not childKeys.keysZone(6, i).Value Is Nothing Then
                If Len(childKeys.keysZone(6, i).Value) > 2 Then         'номер карты портала
                    configDateDevice.sectionTM(indNewKeySel).keyID = childKeys.keysZone(5, i).Value
                    configDateDevice.sectionTM(indNewKeySel).keyPortalID = childKeys.keysZone(6, i).Value
                    configDateDevice.sectionTM(indNewKeySel).FIO = Trim(childKeys.keysZone(3, i).Value)
                End If
            Else                                    'просто код ключа
                configDateDevice.sectionTM(indNewKeySel).keyID = childKeys.keysZone(5, i).Value
                configDateDevice.sectionTM(indNewKeySel).keyPortalID = Nothing 'очищаем код ключа - портала
                configDateDevice.sectionTM(indNewKeySel).FIO = Trim(childKeys.keysZone(3, i).Value)   'ФИО обслуживающего
            End If
            ' Slot index + 1, which the list padding and the search in BtnDelKey_Body depend on.
            configDateDevice.sectionTM(indNewKeySel).numKey = indNewKeySel + 1

            If configDateDevice.sectionTM(indNewKeySel).keyID <> "" Then 'если код ключа Mitavik задан, то добавляем его в список
                ' Same padding as ShowKeys: slot 0 gives "001", slot 98 gives "099", slot 99 gives
                ' "100".
                If indNewKeySel < 9 Then                 'запись номера ключа в список
                    numKey = "00"
                ElseIf indNewKeySel < 99 Then
                    numKey = "0"
                Else
                    numKey = ""
                End If
                'запись обобщенного номера и кода в список ключей
                listKey.Items.Add(numKey & indNewKeySel + 1 & ", " & configDateDevice.sectionTM(indNewKeySel).keyID & ", " & configDateDevice.sectionTM(indNewKeySel).FIO)

                ' The new row is the last list row, so its mask goes to the last index and the
                ' alignment is kept.
                arrKeysMask(listKey.Items.Count - 1) = emptyMaska   'запись маски моноблока в массив для дальнейшего вызова при показе адресации

                numKey = numKey & indNewKeySel + 1 & ", " & configDateDevice.sectionTM(indNewKeySel).keyID 'номер выделенного ключа в отладоч. списке ключей

            End If
        Next
        ' Leaves the most recently added key selected.
        If listKey.Items.Count > 0 Then listKey.SelectedItem = listKey.Items(listKey.Items.Count - 1) 'установим последний ключ

    End Sub
    Private Sub BtnCodePortal_Click(sender As Object, e As EventArgs) Handles btnCodePortal.Click, btnAddKeys.Click
        'Считать код портала и записать в ключ
        BtnAddKeyBody()
    End Sub

    Private Sub BtnReadKey_Click(sender As Object, e As EventArgs) Handles Button250.Click
        'временный тестовый процесс для замены считывания ключа
        btnCodePortal.Enabled = False

        MsgBox(" Каснитесь ключом считывающего устройства. Подробнее смотри руководство '...', п.N.n ", 0, "")

        Return
    End Sub

    Private Sub BtnCancelInputKey_Click(sender As Object, e As EventArgs) Handles Button256.Click
        btnCodePortal.Enabled = True            'выкл.процесса ввода кода ключа
    End Sub
    Private Sub ExitPRO_Click(sender As Object, e As EventArgs) Handles exitPRO.Click
        End

    End Sub

    Private Sub BtnDelKey_Body()
        Dim numKey As String                    'номер удаляемого ключа 
        numKey = ""
        Dim indDelKeySel As Integer             'индекс текущего удаляемого ключа в списке
        indDelKeySel = 0
        If listKey.Items.Count > 0 Then                   'если есть ключ на удаление, то
            If listKey.SelectedIndex < 0 Then Exit Sub
            numKey = Mid(Trim(listKey.SelectedItem), 1, 3)
            ' Style 4 asks Yes/No, and a result of 7 is No.
            If MsgBox(" Удалить ключ " & numKey & " ?", 4, "") = 7 Then Exit Sub 'при отказе- выход
            Dim indexKeyDel As Integer                      'индекс удаляемого элем. массива
            Dim i As Integer                                'счетчик
            'найдем напр. индекс удаляемого ключа
            indexKeyDel = -1
            For i = 0 To configDateDevice.sectionTM.Length - 1
                ' A key's number is always its slot index plus one and never exceeds maxKey (256),
                ' so the three-character row prefix holds the whole number, e.g. "007" for slot 6.
                If configDateDevice.sectionTM(i).numKey = numKey Then
                    indexKeyDel = i
                    Exit For
                End If
            Next
            ' When no slot carries that number, neither the data nor the list changes.
            If indexKeyDel = -1 Then Exit Sub                 'если нет ключа - выход

            ' A blank keyID makes ShowKeys skip this slot from now on.
            configDateDevice.sectionTM(indexKeyDel).maskZon200bit = ""
            configDateDevice.sectionTM(indexKeyDel).keyID = ""          'код ключа пустое значение
            configDateDevice.sectionTM(indexKeyDel).numKey = -1         'номер ключа пустое значение
            configDateDevice.sectionTM(indexKeyDel).FIO = ""            'ФИО ключа пустое значение
            '****************************************************
            indDelKeySel = listKey.SelectedIndex                             '---

            If listKey.Items.Count = indDelKeySel Then 'если последняя строка списка, то очищаем адрессацию в последней строке
                arrKeysMask(listKey.Items.Count - 1) = ""
            End If
            If listKey.Items.Count > 1 Then                 'если в списке не пустышка то
                'сдвигаем адресацию следующей строки на предыдущую до конца (если есть чего сдвигать)
                For i = indDelKeySel + 1 To listKey.Items.Count - 1
                    arrKeysMask(i - 1) = arrKeysMask(i)
                Next
            Else
                arrKeysMask(0) = ""     'если в списке пустышка, то очищаем адрессацию первой строки
            End If
            indDelKeySel = listKey.SelectedIndex
            listKey.Items.RemoveAt(indDelKeySel)

            If listKey.Items.Count > 0 Then
                'новое смещение индекса после удаления текущего ключа
                If listKey.Items.Count < indDelKeySel + 1 Then indDelKeySel = indDelKeySel - 1
                listKey.SetSelected(indDelKeySel, True) 'переустановим индекс на предыдущий ключ
            End If
        Else
            MsgBox(" Нет ключей для удаления! ", 0, "")
        End If

        ' Clears the now-stale last mask left behind by the shift. When the list becomes empty,
        ' slot 0 was already cleared above.
        If listKey.Items.Count >= 1 Then arrKeysMask(listKey.Items.Count) = ""        '

    End Sub

    Private Sub BtnDelKey_Click(sender As Object, e As EventArgs) Handles btnDelKey.Click
        BtnDelKey_Body()
    End Sub

End Class
