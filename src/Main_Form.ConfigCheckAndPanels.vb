' Checks the device configuration held in configDateDevice and brings it into a consistent state,
' then drives which expansion-panel controls and indication-channel buttons are enabled.
' CheckReadingConf first translates zone numbers, while CheckReadingConfWitoutReafConf first
' unbinds the channels of absent expansion panels. Both then unbind channels that point at devices
' with no type, build hex presence masks of the bound channels and the typed devices, and AND the
' stored zone masks with those presence masks. The isAddPanel flags feed BlockPanel and the panel
' cleanup, and the AddPanelN.Enabled states set by BlockPanel or TypeDeviceOfNumDevc decide which
' channel ranges tabKey_Enter refreshes. The key lists listKey and listKeyOfChnInd are kept in
' step with their parallel arrays arrKeysMask and arrAllKeyChanInd by position.
Imports System.Math
Imports System.Convert

Imports System.ComponentModel


Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    'переменная состояния для каналов индикации, для разрешения/запрещения работы с Ладдером
    'массив объединенного списка ключей состояния, для каналов индикации
    'массив списка ключей состояния

    'Add for Relay
    'переменные состояния для панелей расширения

    'End Add for Relay

    'пустая маска для каналов зон

    'для строки 
    ' с типом устройств


    'максимальное количество кнопок с каналом индикации, 
    'к которым(кнопкам) будут привязыватся ключи состояния
    Private Const maxNumChanlIndc As Integer = 200

    'цвета каналов индикации на закладке Ключи состояния
    ' установлены, если в ключе есть такой канал, обратное - не установлены


    'описание разметки панели на закладки Клавиш состояния, Состояние выходов ПО, Состояние входов ПО,
    'Состояние реле, Состояние УВКУ    


    Private Sub CheckReadingConf()

        '///перевод номера зоны общего списка 1..3000 в постоянный список каналов зон 1..200
        'и запись в сектор ConfectionZon
        TransGeneralZonToNumZon()
        '///

        'проверяем правильность считанной конфигурации
        Dim i As Integer
        ' adrDev holds a 1-based device number after its first character, and Mid(...,2) drops
        ' that character. For example, if the digits are 12, then sectionConctDevice(11) is
        ' checked. A remainder that is not numeric makes CInt throw.
        For i = 0 To 199
            If (configDateDevice.sectionChInd(i).adrDev <> "") Then
                ' A device type of zero or less counts as absent, so the channel loses both its
                ' device and zone address and later steps treat it as unbound.
                If (configDateDevice.sectionConctDevice(CInt(Mid(configDateDevice.sectionChInd(i).adrDev, 2)) - 1).typeDev <= 0) Then
                    configDateDevice.sectionChInd(i).adrDev = ""
                    configDateDevice.sectionChInd(i).adrZone = ""
                End If
            End If
        Next
        'в строке number1 находится битная маска наличия зоны в 200-битном виде в 16-тиричной системе
        Dim number1() As Char = New Char(49) {}
        Dim i1 As Integer
        ' number1 has 50 hex digits, 4 bits each, one bit for each of the 200 indication channels.
        For i1 = 0 To 49
            ' Every digit starts at "0", so the OR below builds the mask from an empty state.
            number1(i1) = "0"
        Next
        Dim ii1 As Integer
        For ii1 = 0 To 199
            If (configDateDevice.sectionChInd(ii1).adrDev.Length > 1) Then
                ' Channel index ii1 sets bit (ii1 Mod 4) of digit (ii1 \ 4). For ii1 = 6 that is
                ' digit 1, value 4, and a digit "1" becomes Hex(1 Or 4) = "5". Hex of 0..15 is one
                ' character, so it fits the Char slot.
                number1(ii1 \ 4) = Hex(ToInt32(CStr(number1(ii1 \ 4)), 16) Or (1 << (ii1 Mod 4)))
            End If
        Next

        'в строке number2 находится битная маска наличия подключенных к панели устройств
        'для широковещательной рассылки в 40-битном виде в 16-тиричной системе
        Dim number2() As Char = New Char(9) {}
        Dim i2 As Integer
        For i2 = 0 To 9
            number2(i2) = "0"
        Next
        Dim ii2 As Integer
        For ii2 = 0 To 39

            If (configDateDevice.sectionConctDevice(ii2).typeDev > 0) Then
                ' This uses the same bit layout for the 40 devices. Device index 9 sets value 2 in
                ' digit 2.
                number2(ii2 \ 4) = Hex(ToInt32(CStr(number2(ii2 \ 4)), 16) Or (1 << (ii2 Mod 4)))
            End If
        Next
        'суммарная прошивка

        'прошивка входных зон                    
        Dim maskTM, maskTM_1 As String
        Dim i0, ii0 As Integer
        For i0 = 0 To 255
            ' Each non-empty mask must hold at least 50 hex digits, because positions 0..49 are
            ' read.
            If (Not configDateDevice.sectionTM(i0).maskZon200bit.Length = 0) Then
                maskTM = ""
                For ii0 = 0 To 49
                    ' Digits pair in reverse: mask position 49 - ii0 meets number1(ii0), and
                    ' prepending puts the result back at position 49 - ii0. The last character
                    ' therefore covers channels 1..4. For example, a last digit "F" with only
                    ' channel 1 bound gives "1". Any non-hex character makes ToInt32 throw.
                    maskTM = Hex(ToInt32(CStr(configDateDevice.sectionTM(i0).maskZon200bit(49 - ii0)), 16) And ToInt32(CStr(number1(ii0)), 16)) & maskTM
                Next
                ' The rebuilt mask is exactly 50 digits, so the zone bits of unbound channels are
                ' now cleared.
                configDateDevice.sectionTM(i0).maskZon200bit = maskTM
            End If
        Next

        'прошивка входных зон для УПОО (ВЕТТА-МП и ВЕТТА-МР в режиме ПОО)
        Dim i3, ii3 As Integer
        For i3 = 0 To 39
            ' Only devices of type 5 or 7 have this mask filtered. And does not short-circuit, so
            ' both sides are evaluated.
            If (Not configDateDevice.sectionConctDevice(i3).maskForPOO.Length = 0 And
               (configDateDevice.sectionConctDevice(i3).typeDev = 5 Or
                configDateDevice.sectionConctDevice(i3).typeDev = 7)) Then

                maskTM = ""
                For ii3 = 0 To 9
                    ' This is the same reversed pairing over 10 digits against number2, which
                    ' clears the bits of devices that have no type.
                    maskTM = Hex(ToInt32(CStr(configDateDevice.sectionConctDevice(i3).maskForPOO(9 - ii3)), 16) And ToInt32(CStr(number2(ii3)), 16)) & maskTM
                Next
                configDateDevice.sectionConctDevice(i3).maskForPOO = maskTM
            End If
        Next

        'прошивка входных зон для Коммутации
        Dim i4, ii4 As Integer
        For i4 = 0 To 19
            ' Masks equal to emptyMaska are skipped. A VB string comparison treats Nothing like
            ' "", so a Nothing mask also fails the first test.
            If ((Not configDateDevice.sectionChCommut(i4).maskZon200bit = emptyMaska)) And
                (Not configDateDevice.sectionChCommut(i4).maskZon200bit Is Nothing) Then
                maskTM_1 = ""
                For ii4 = 0 To 49
                    maskTM_1 = Hex(ToInt32(CStr(configDateDevice.sectionChCommut(i4).maskZon200bit(49 - ii4)), 16) And ToInt32(CStr(number1(ii4)), 16)) & maskTM_1
                Next
                ' The 20 commutation masks use the same 200-channel layout and filter as the
                ' sectionTM masks.
                configDateDevice.sectionChCommut(i4).maskZon200bit = maskTM_1
            End If
        Next

    End Sub


    ''' <summary>
    ''' This works like CheckReadingConf but does no zone-number translation, first unbinds the
    ''' channels of disabled expansion panels, and only left-pads the POO masks instead of filtering
    ''' them.
    ''' </summary>
    Private Sub CheckReadingConfWitoutReafConf()
        'проверяем правильность считанной конфигурации
        Dim i As Integer
        ' Indices 50..99, 100..149 and 150..199 belong to expansion panels 1, 2 and 3. Clearing
        ' them here leaves their bits at 0 in number1, so the zone masks below lose them too.
        If Not isAddPanel1 Then
            For i = 50 To 99
                configDateDevice.sectionChInd(i).adrDev = ""
                configDateDevice.sectionChInd(i).adrZone = ""
            Next
        End If

        If Not isAddPanel2 Then
            For i = 100 To 149
                configDateDevice.sectionChInd(i).adrDev = ""
                configDateDevice.sectionChInd(i).adrZone = ""
            Next
        End If

        If Not isAddPanel3 Then
            For i = 150 To 199
                configDateDevice.sectionChInd(i).adrDev = ""
                configDateDevice.sectionChInd(i).adrZone = ""
            Next
        End If

        For i = 0 To 199
            If (configDateDevice.sectionChInd(i).adrDev <> "") Then
                ' A channel bound to a device whose type is zero or less is unbound, using the
                ' same device-number parsing as in CheckReadingConf.
                If (configDateDevice.sectionConctDevice(CInt(Mid(configDateDevice.sectionChInd(i).adrDev, 2)) - 1).typeDev <= 0) Then
                    configDateDevice.sectionChInd(i).adrDev = ""
                    configDateDevice.sectionChInd(i).adrZone = ""
                End If
            End If
        Next
        'в строке number1 находится битная маска наличия зоны в 200-битном виде в 16-тиричной системе
        Dim number1() As Char = New Char(49) {}
        Dim i1 As Integer
        For i1 = 0 To 49
            number1(i1) = "0"
        Next
        Dim ii1 As Integer
        For ii1 = 0 To 199
            If (configDateDevice.sectionChInd(ii1).adrDev.Length > 1) Then
                ' This uses the same digit and bit layout as number1 in CheckReadingConf.
                number1(ii1 \ 4) = Hex(ToInt32(CStr(number1(ii1 \ 4)), 16) Or (1 << (ii1 Mod 4)))
            End If
        Next

        'в строке number2 находится битная маска наличия подключенных к панели устройств
        'для широковещательной рассылки в 40-битном виде в 16-тиричной системе
        Dim number2() As Char = New Char(9) {}
        Dim i2 As Integer
        For i2 = 0 To 9
            number2(i2) = "0"
        Next
        Dim ii2 As Integer
        For ii2 = 0 To 39

            If (configDateDevice.sectionConctDevice(ii2).typeDev > 0) Then
                number2(ii2 \ 4) = Hex(ToInt32(CStr(number2(ii2 \ 4)), 16) Or (1 << (ii2 Mod 4)))
            End If
        Next
        'суммарная прошивка

        'прошивка входных зон                    
        Dim maskTM, maskTM_1 As String
        Dim i0, ii0 As Integer
        For i0 = 0 To 255
            If (Not configDateDevice.sectionTM(i0).maskZon200bit.Length = 0) Then
                maskTM = ""
                For ii0 = 0 To 49
                    maskTM = Hex(ToInt32(CStr(configDateDevice.sectionTM(i0).maskZon200bit(49 - ii0)), 16) And ToInt32(CStr(number1(ii0)), 16)) & maskTM
                Next
                configDateDevice.sectionTM(i0).maskZon200bit = maskTM
            End If
        Next

        'прошивка входных зон для УПОО (ВЕТТА-МП и ВЕТТА-МР в режиме ПОО)
        Dim i3, kx As Integer
        For i3 = 0 To 39
            If (Not configDateDevice.sectionConctDevice(i3).maskForPOO.Length = 0 And
               (configDateDevice.sectionConctDevice(i3).typeDev = 5 Or
                configDateDevice.sectionConctDevice(i3).typeDev = 7)) Then
                ' The upper bound is evaluated once, so exactly 10 minus the original length zeros
                ' are prepended. For example, "3F" becomes "000000003F". A mask of 10 or more
                ' digits stays unchanged.
                For kx = 1 To 10 - configDateDevice.sectionConctDevice(i3).maskForPOO.Length
                    configDateDevice.sectionConctDevice(i3).maskForPOO = "0" + configDateDevice.sectionConctDevice(i3).maskForPOO
                Next
            End If
        Next

        'прошивка входных зон для Коммутации
        Dim i4, ii4 As Integer
        For i4 = 0 To 19
            If ((Not configDateDevice.sectionChCommut(i4).maskZon200bit = emptyMaska)) And
                (Not configDateDevice.sectionChCommut(i4).maskZon200bit Is Nothing) Then
                maskTM_1 = ""
                For ii4 = 0 To 49
                    maskTM_1 = Hex(ToInt32(CStr(configDateDevice.sectionChCommut(i4).maskZon200bit(49 - ii4)), 16) And ToInt32(CStr(number1(ii4)), 16)) & maskTM_1
                Next
                configDateDevice.sectionChCommut(i4).maskZon200bit = maskTM_1
            End If
        Next

    End Sub

    ''' <summary>
    ''' ByRef makes the caller's variable receive the new string. An index outside the string makes
    ''' Remove throw ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub ReplaceCharInString(ByRef str As String, ByVal index As Integer, ByVal newSymb As Char)
        str = str.Remove(index, 1).Insert(index, newSymb.ToString())
    End Sub

    ''' <summary>
    ''' str is not assigned here, so the caller's variable stays unchanged and only the returned
    ''' copy carries the replacement.
    ''' </summary>
    Public Function ReplaceCharInString2(ByRef str As String, ByVal index As Integer, ByVal newSymb As Char) As String
        Return str.Remove(index, 1).Insert(index, newSymb.ToString())
    End Function

    ''' <summary>
    ''' Each expansion panel has three containers, on the indication, keys and CC tabs, and all
    ''' three follow the same isAddPanel flag.
    ''' </summary>
    Public Sub BlockPanel()
        ' управление блокировкой панелей расширения
        AddPanel1.Enabled = isAddPanel1
        AddPanelForKeys1.Enabled = isAddPanel1
        AddPanelForCC1.Enabled = isAddPanel1

        AddPanel2.Enabled = isAddPanel2
        AddPanelForKeys2.Enabled = isAddPanel2
        AddPanelForCC2.Enabled = isAddPanel2

        AddPanel3.Enabled = isAddPanel3
        AddPanelForKeys3.Enabled = isAddPanel3
        AddPanelForCC3.Enabled = isAddPanel3


    End Sub


    Private Sub ContextMenuStripForChnIndKeyMy_Opening(
                  ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
                  Handles ContextMenuStripForChnIndKeyMy.Opening

        'разрешаем привязать ключи принадлежащие одному каналу индикации
        fixChanIndWithKeys.Enabled = True
        ' Binding needs a selected key in a non-empty listKey.
        If (listKey.SelectedIndex = -1 Or listKey.Items.Count <= 0) Then
            fixChanIndWithKeys.Enabled = False
        End If
        'конец

        'разрешаем удалить ключи, относящиеся к одному кн. канала индикации
        undockChanIndWithKeys.Enabled = True
        delAllKeysChnInd.Enabled = True
        showAllKeysChnInd.Enabled = True
        ' Unbinding, deleting and showing need both the key list and the channel's key list to be
        ' non-empty.
        If (listKey.Items.Count <= 0 Or listKeyOfChnInd.Items.Count <= 0) Then
            undockChanIndWithKeys.Enabled = False
            delAllKeysChnInd.Enabled = False
            showAllKeysChnInd.Enabled = False
        End If
        'конец
        'запрещаем все действия, если работа с каналами индикации не разрешена
        If (isChIndEnabled) Then
            ' With the flag set, the bind item ends up enabled even when the selection check above
            ' turned it off.
            fixChanIndWithKeys.Enabled = True
        Else
            ' showAllKeysChnInd is not touched here, so it keeps the state set above.
            undockChanIndWithKeys.Enabled = False
            fixChanIndWithKeys.Enabled = False
            delAllKeysChnInd.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' numChInd is 1-based. The list is rebuilt from scratch from listKey, keeping the keys whose
    ''' mask IsDevLinckPoo accepts for the 0-based channel.
    ''' </summary>
    Private Sub RefreshWinKeyOfChInd(ByVal numChInd As Integer)
        Dim idx, indConn As Integer
        Dim numK, mask, addstr As String
        idx = numChInd - 1

        listKeyOfChnInd.Items.Clear()

        For indConn = 0 To listKey.Items.Count - 1
            mask = ""
            ' arrKeysMask is read at the same position as listKey, so the two must stay aligned.
            numK = listKey.Items(indConn)
            addstr = ""
            Dim j As Integer = InStr(numK, ",")
            ' Items with no comma are skipped.
            If j > 0 Then
                ' Takes up to 12 characters starting two places after the comma, which skips ", ".
                addstr = Mid(listKey.Items(indConn), j + 2, 12)
                mask = arrKeysMask(indConn)
                If (IsDevLinckPoo(idx, Trim(mask))) Then
                    ' Each entry joins the item's first five characters directly to the text taken
                    ' after the comma.
                    listKeyOfChnInd.Items.Add(Mid(listKey.Items(indConn), 1, 5) & addstr)
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' For each key shown for the channel, this rewrites its mask through ChangeMaskKey with False
    ''' and stores the result in both arrKeysMask and sectionTM.
    ''' </summary>
    Private Sub UnlinkAllKeyOfChInd(ByVal numChnInd As Integer)
        Dim numCnN As String
        Dim maskKey As String = ""
        Dim ik3 As UInteger = 0
        Dim countChnInd As Object
        Dim nameKrch As String = ""

        ' countChnInd is an Object, so the comparison and loop bound below are resolved late-bound
        ' at run time.
        countChnInd = listKeyOfChnInd.Items.Count
        nameKrch = ""
        ' The channel's colour on the keys tab is reset before any masks change.
        ColorChnIndLinkKeys(numChnInd - 1) = colorOff ' цвет канала индикации  на закладке Клавиши состояния
        ColorChnIndLinkKeys(numChnInd - 1) = colorOff

        ' If the keys panel is disabled or the list is empty, no mask changes, but the list is
        ' still cleared at the end.
        If (MainPanelForKeys.Enabled And countChnInd > 0) Then
            Dim i As Integer
            For i = 0 To countChnInd - 1
                ' arrAllKeyChanInd is read by listKeyOfChnInd row index, so it must hold at least
                ' countChnInd entries in the same order.
                numCnN = arrAllKeyChanInd(i).keyID
                maskKey = arrKeysMask(arrAllKeyChanInd(i).indxKey)

                maskKey = ChangeMaskKey(numChnInd, maskKey, False)
                arrKeysMask(arrAllKeyChanInd(i).indxKey) = maskKey
                ' поиск ключа в прошивки
                Dim i1 As Integer
                ' Only the first sectionTM entry with a matching keyID is updated. If none
                ' matches, only arrKeysMask changes.
                For i1 = 0 To configDateDevice.sectionTM.Length - 1
                    If (configDateDevice.sectionTM(i1).keyID = numCnN) Then
                        configDateDevice.sectionTM(i1).maskZon200bit = maskKey
                        Exit For
                    End If
                Next
            Next
            ' The display is refreshed once, after all masks are updated.
            ShowKeyLinkChnInd()
        End If
        listKeyOfChnInd.Items.Clear()
    End Sub

    Private Sub Timer_IsLinkDevice_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Timer_IsLinkDevice.Tick

    End Sub

    ''' <summary>
    ''' numDev is a 1-based device number passed as text and converted implicitly for indexing, so
    ''' non-numeric text throws. It returns "" for typeDev -1 and for codes with no case.
    ''' </summary>
    Public Function TypeDeviceOfNumDevc(ByVal numDev As String) As String
        Dim str As String = ""
        If (configDateDevice.sectionConctDevice(numDev - 1).typeDev <> -1) Then
            Select Case configDateDevice.sectionConctDevice(numDev - 1).typeDev
                Case 0
                    str = typeReserveStr  ' "резерв"
                Case 1
                    str = typeMainPanelStr 'Основная панель
                Case 2
                    str = typeAddPanelStr  'Дополнительная панель

                    ' An expansion panel also enables its indication and keys containers, but not
                    ' its CC one, when numDev matches either address of that panel. Otherwise a
                    ' warning is appended to the returned text.
                    Select Case numDev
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
                            str = str & ", адрес Дополнительная панель не корретный! "
                    End Select

                Case 5
                    str = typeVectorMPStr       ' "ВЕТТА-МП(в режиме ПОО)"
                Case 6
                    str = typeVectorMPRepeaterStr ' "ВЕТТА-МП(в режиме РТР)"
                Case 7
                    str = typeVectorMRStr   ' "ВЕТТА-МР(в режиме ПОО)"
                Case 8
                    str = typeVectorMRRepeaterStr  '"ВЕТТА-МР(в режиме РТР)"
                Case 9
                    str = typeReleStr  '"Блок реле"

                ' Select Case tests its cases in order, so this case matches only if no earlier
                ' case has the same value.
                Case typeImitatorPPKP 'имитатор ППКП
                    str = typeImitatorPPKPStr  '"имитатор ППКП"
                Case 50
                    str = typeVctAr2015Str '"ВС-ПК ВЕКТОР-115"
                Case 54
                    str = typeVct116Str '"ВС-ПК ВЕКТОР-116"
                Case 51
                    str = typeVctAlert2015Str  '"ВС-ВЕКТОР-ОПОВЕЩЕНИЕ"
                Case 52
                    str = typeBlockWireSignProtectStr  '"БШСО"
                Case Else
            End Select

        End If

        Return str
    End Function
    '--------------------------------------

    '************************************************
    '*   Обработчики событий закладки "Клавиши состояния"
    '************************************************
    Private Sub tabKey_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabKey.Enter
        ' Entering the tab enables each CI_n button only when its channel's adrDev is not blank.
        ' The 50 main-panel buttons are always refreshed, and each expansion range only when its
        ' AddPanelN is enabled. Buttons of disabled panels keep their previous state.
        Dim SelChan As PrjConstants.typeSelChannel
        Dim j, i1 As Integer
        For j = 1 To 50
            With SelChan
                .channelName = "CI_" & j.ToString
                .channelNum = j
                .channelObj = tabKey.Controls("MainPanelForKeys")
                ' The button is looked up by name in its container. If no control named CI_n
                ' exists, the lookup yields Nothing and the late-bound .enabled call below throws.
                .channelObj = .channelObj.Controls(.channelName)
            End With
            With SelChan.channelObj
                If Trim(configDateDevice.sectionChInd(SelChan.channelNum - 1).adrDev) = "" Then
                    .enabled = False
                Else
                    .enabled = True
                End If
            End With
        Next

        If AddPanel1.Enabled Then
            For i1 = 51 To 100
                With SelChan
                    .channelName = "CI_" & i1.ToString
                    .channelNum = i1
                    .channelObj = tabKey.Controls("AddPanelForKeys1")
                    .channelObj = .channelObj.Controls(.channelName)
                End With
                With SelChan.channelObj
                    If Trim(configDateDevice.sectionChInd(SelChan.channelNum - 1).adrDev) = "" Then
                        .enabled = False
                    Else
                        .enabled = True
                    End If
                End With
            Next
        End If
        If AddPanel2.Enabled Then
            For i1 = 101 To 150
                With SelChan
                    .channelName = "CI_" & i1.ToString
                    .channelNum = i1
                    .channelObj = tabKey.Controls("AddPanelForKeys2")
                    .channelObj = .channelObj.Controls(.channelName)
                End With
                With SelChan.channelObj
                    If Trim(configDateDevice.sectionChInd(SelChan.channelNum - 1).adrDev) = "" Then
                        .enabled = False
                    Else
                        .enabled = True
                    End If
                End With
            Next
        End If
        If AddPanel3.Enabled Then
            ' The last range ends at maxNumChanlIndc (200), which matches the 200 entries of
            ' sectionChInd.
            For i1 = 151 To maxNumChanlIndc
                With SelChan
                    .channelName = "CI_" & i1.ToString
                    .channelNum = i1
                    .channelObj = tabKey.Controls("AddPanelForKeys3")
                    .channelObj = .channelObj.Controls(.channelName)
                End With
                With SelChan.channelObj
                    If Trim(configDateDevice.sectionChInd(SelChan.channelNum - 1).adrDev) = "" Then
                        .enabled = False
                    Else
                        .enabled = True
                    End If
                End With
            Next
        End If

    End Sub

   
End Class
