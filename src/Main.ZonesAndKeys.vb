' Handles the configuration tab's zone tiles, its channel-indicator controls and the list of
' access keys. Tiles and indicators show selection by color pairs: SaddleBrown or DarkGray while
' selected, and Peru or Gray once deselected. Key records live in the 256 slots of
' configDateDevice.sectionTM. listKey shows the filled slots. arrKeysMask holds each key's zone
' mask by list position, so adding, deleting and rebuilding must keep the two in step. Selecting
' an indicator or a device zone writes summary text into totalForChInd and totalForDev.
#Region " Imports "

Imports System.IO.Ports
Imports System.Drawing

#End Region ' Imports

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Объявляем переменные уровня модуля "

    Const typeVctAlert_114 As Integer = 51

#End Region ' Объявляем переменные уровня модуля

#Region " Раздел процедур Обработки зоны и Индикатора "

    '---------------------------------------------------------------
    'Снимаем выделение в каждой зоне в конфигурации прибора  
    Private Sub DeselectAllZone()

        ' Walks tiles zn0Vc2015_ to zn17Vc2015_ on panelZones and turns each selected color back
        ' into its pair: SaddleBrown becomes Peru and DarkGray becomes Gray. Tiles in any other
        ' color are left alone.
        For varIndex = 0 To 17

            ' panelZones is fetched again on each pass because curObject is then overwritten with
            ' the tile itself.
            curObject = Me.tabCtrlConf.Controls.Item("panelZones")
            curObject = curObject.Controls("zn" & varIndex & "Vc2015_")

            ' backColor is reached late-bound through curObject, so the CType is needed for the
            ' Color comparison.
            If CType(curObject.backColor, Color) = System.Drawing.Color.SaddleBrown Then
                curObject.backColor = Color.Peru
            ElseIf CType(curObject.backColor, Color) = System.Drawing.Color.DarkGray Then
                curObject.backColor = Color.Gray
            End If
        Next

    End Sub

    Private Sub ShowLinkChIndWithDevZone_Click(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs)
        PressChanIndic_BodyProc()

    End Sub


    ''' <summary>
    ''' Makes the 1-based indicator numChanInd the current one. It restores the previous indicator's
    ''' color through SetColorChInd, finds control "CI" plus the number on the panel for that range,
    ''' colors it by its config entry and refreshes totalForChInd.
    ''' </summary>
    Private Sub ShowNewSelChanIndic(ByVal numChanInd As Integer)

        ' numChanInd - № Индикатора
        Dim exc As Exception


        ' channelObj is Nothing before the first selection, so there is nothing to restore.
        If Not PrjConstants.channelCurrent.channelObj Is Nothing Then
            PrjConstants.channelCurrent.channelObj.BackColor = SetColorChInd(PrjConstants.channelCurrent.channelObj, PrjConstants.channelCurrent.channelNum)

        End If

        channelCurrent.channelName = "CI" & numChanInd.ToString
        channelCurrent.channelNum = numChanInd

        '---- Определяем объект на котором нужно искать канал  ------------
        Select Case numChanInd
            ' 1–50 map to mainAddPanel, 51–100 to AddPanel1, 101–150 to AddPanel2 and 151–200 to
            ' AddPanel3. The value 100 is taken by the earlier case. For example, 120 leads to
            ' AddPanel2 and control "CI120".
            Case 1 To 50
                channelCurrent.channelObj = Me.tabCtrlConf.Controls("mainAddPanel")

            Case 51 To 100
                channelCurrent.channelObj = Me.tabCtrlConf.Controls("AddPanel1")

            Case 100 To 150
                channelCurrent.channelObj = Me.tabCtrlConf.Controls("AddPanel2")

            Case 151 To 200
                channelCurrent.channelObj = Me.tabCtrlConf.Controls("AddPanel3")
            Case Else
                MsgBox("ВНИМАНИЕ!  Ошибка! Задан не верный номер панели.", MsgBoxStyle.Critical)
        End Select

        ' channelObj first holds the panel, then is replaced by the indicator control found by
        ' name inside it.
        channelCurrent.channelObj = channelCurrent.channelObj.Controls(channelCurrent.channelName)

        Try
            ' sectionChInd is 0-based, so channel 1 reads entry 0. Any exception here, such as an
            ' index past the array, is swallowed and the control keeps its previous color.
            If Trim(configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev) <> "" Then

                channelCurrent.channelObj.BackColor = Color.SaddleBrown
            Else
                channelCurrent.channelObj.BackColor = Color.DarkGray
            End If
        Catch exc

        End Try


        totalForChInd.Text = "Канал инд." & channelCurrent.channelNum & " Прибор  " & curAdrDev.Text & " Зоны  " & curNumZone.Text

    End Sub


    ''' <summary>
    ''' Selects the indicator tied to the device and zone in the text boxes. A result of -1 from
    ''' GetChnIndOfDevAndZone means no link, and the current selection stays.
    ''' </summary>
    Private Sub ShowLinkDevZoneWithChInd_Body()

        Dim strDev As String
        Dim strZon As String
        Dim chnIndOfDev As Integer

        ' Only the first two characters of the device address are used, prefixed with "D".
        strDev = Mid(Trim(curAdrDev.Text), 1, 2)
        strZon = Trim(curNumZone.Text)


        chnIndOfDev = GetChnIndOfDevAndZone("D" & strDev, strZon)

        If chnIndOfDev <> -1 Then
            ' Выбираем Индикатор принадлежащий этой зоне
            ShowNewSelChanIndic(chnIndOfDev)
        End If

    End Sub

    ''' <summary>
    ''' Writes totalForDev for the current device and zone, adding the 1-based number of the first
    ''' indicator entry whose adrDev and adrZone both match.
    ''' </summary>
    Private Sub ShowLinkDevZoneAndChInd_Body()
        '---------------------------------------
        Dim strDev As String
        Dim strZonAdr As String
        Dim strZon As String
        Dim varZone As Integer
        Dim i As Integer

        strZonAdr = ""
        strDev = ""

        strDev = "D" & GetAdrDev()

        ' Pads the zone to two digits before comparing with adrZone: "5" becomes "Z05" and "12"
        ' becomes "Z12".
        If Trim(curNumZone.Text).Length = 1 Then
            strZonAdr = "Z0" & Trim(curNumZone.Text)
        Else
            strZonAdr = "Z" & Trim(curNumZone.Text)
        End If

        ' The label is first written without a channel, so it stays that way when nothing matches
        ' or the fields still hold their prompt texts.
        ShowDevNZonChInd(Trim(curNumZone.Text))

        ' Если выбрали зону
        If curAdrDev.Text <> "Текущий адрес прибора" And
          curNumZone.Text <> "Текущий №зоны прибора" And
          Trim(curAdrDev.Text).Length > 0 And
          Trim(curNumZone.Text).Length > 0 Then
            ' The search runs only when both fields hold real values rather than their prompts,
            ' and it stops at the first match. Entry i is shown as channel i + 1.
            For i = 0 To configDateDevice.sectionChInd.Length - 1
                If configDateDevice.sectionChInd(i).adrDev = strDev And configDateDevice.sectionChInd(i).adrZone = strZonAdr Then
                    ShowDevNZonChInd(Trim(curNumZone.Text), CStr(i + 1))
                    Exit For
                End If
            Next
        End If

        varZone = 0

        strDev = Mid(Trim(curAdrDev.Text), 1, 2)
        strZon = Trim(curNumZone.Text)

        varZone = GetChnIndOfDevAndZone("D" & strDev, strZon)

    End Sub


    Private Sub ShowLinkDevZoneWithChInd_Click(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs)

        ShowLinkDevZoneWithChInd_Body() ' Show Indicator for Zone for Device

    End Sub

#End Region

#Region " Раздел процедур Обработки Ключей "

    ''' <summary>
    ''' Rebuilds listKey from the 256 TM slots and skips any slot whose keyID is blank. arrKeysMask
    ''' and memListKey are filled by list position, so item n of listKey and entry n of arrKeysMask
    ''' describe the same key.
    ''' </summary>
    Private Sub ShowKeys()

        '---------------------------------
        Dim nKey As Integer
        Dim i As Integer
        Dim tmpStr As String
        '------------------------------------------

        nKey = 0
        tmpStr = ""

        Me.listKeyOfChnInd.Items.Clear()
        Me.listKey.Items.Clear()

        ' The whole mask array is cleared first, so positions past the new key count keep no mask
        ' from an earlier listing.
        For i = 0 To arrKeysMask.Length - 1
            arrKeysMask(i) = ""
        Next

        For varIndex = 0 To 255
            If Trim(configDateDevice.sectionTM(varIndex).keyID).Length < 1 Then Continue For

            ' Padding is chosen from the slot index, while the printed number is numKey, which
            ' BtnAddKeyBody sets to slot + 1. Slot 8 gives "009", slot 9 gives "010" and slot 99
            ' gives "100". This three-digit prefix is what BtnDelKey_Body reads back.
            If varIndex < 9 Then
                tmpStr = "00" & configDateDevice.sectionTM(varIndex).numKey & ", "
            ElseIf varIndex < 99 Then
                tmpStr = "0" & configDateDevice.sectionTM(varIndex).numKey & ", "
            Else
                tmpStr = configDateDevice.sectionTM(varIndex).numKey & ", "
            End If

            Me.listKey.Items.Add(tmpStr & configDateDevice.sectionTM(varIndex).keyID & ", " & configDateDevice.sectionTM(varIndex).FIO)
            arrKeysMask(nKey) = configDateDevice.sectionTM(varIndex).maskZon200bit
            memListKey(nKey) = tmpStr & configDateDevice.sectionTM(varIndex).keyID & ", " & configDateDevice.sectionTM(varIndex).maskZon200bit
            nKey = nKey + 1
        Next

    End Sub

    ''' <summary>
    ''' Fills totalForDev. When listAdrTypDevMask is empty it reports that no device exists and
    ''' ignores the zone. The default "-" for nChnInd leaves out the channel part.
    ''' </summary>
    Private Sub ShowDevNZonChInd(ByVal strZona As String, Optional ByVal nChnInd As String = "-")

        Dim strTxt As String = ""


        If listAdrTypDevMask.Items.Count > 0 Then
            strTxt = "Прибор " & labAddrDevice.Text & "  Зона " & strZona
        Else
            strTxt = "Прибор отсутствуют в системе. "
            Me.totalForDev.Text = strTxt
            Exit Sub
        End If


        If Trim(nChnInd) = "-" Then
            Me.totalForDev.Text = strTxt
        Else

            Me.totalForDev.Text = strTxt & " - Канал инд. " & nChnInd
        End If


    End Sub

    ''' <summary>
    ''' The selected index is used directly in arrKeysMask, which relies on the parallel order. The
    ''' comma check skips the mask display when no item is selected, because InStr gives 0 then.
    ''' ShowKeyLinkChnInd runs in every case.
    ''' </summary>
    Private Sub ListKey_SelectedIndexChanged(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs)

        Dim numKey As String = ""
        Dim varIndex As Integer


        If Me.listKey.Items.Count > 0 Then
            numKey = CType(listKey.SelectedItem, String)
            varIndex = InStr(numKey, ",")
            If varIndex > 0 Then
                ShowChIndLinckNotLinckWithKey(arrKeysMask(Me.listKey.SelectedIndex))
            End If
        End If

        ShowKeyLinkChnInd()

    End Sub


    ''' <summary>
    ''' Highlights the clicked panel in light yellow. sender must be a Panel, or the CType throws
    ''' InvalidCastException.
    ''' </summary>
    Private Sub KeyForLinkChInd_Click(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs)

        Dim numKey As Integer


        numKey = 0
        '----------------------------------------
        ' varCurNumObject никак не объявляется, поэтому сразу приводим это все к типу - Panel1
        CType(sender, Panel).BackColor = Color.LightYellow

    End Sub

    ''' <summary>
    ''' Calls the matching routine for each of the four indicator panels, the same four that
    ''' ShowNewSelChanIndic picks from.
    ''' </summary>
    Private Sub BtnSelKey(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs)
        '-------------------------------------------------------
        '         Действия при нажатии кнопки на панели
        '-------------------------------------------------------

        DelShowLightChanlsMainPanel()
        DelShowLightChanlsAddPanel1()
        DelShowLightChanlsAddPanel2()
        DelShowLightChanlsAddPanel3()

    End Sub


    ''' <summary>
    ''' Opens the Keys dialog modally, then copies each of its keysZone grid rows into the lowest
    ''' free TM slot from FindMinNumKey. Each copied key is added to listKey with an empty zone
    ''' mask.
    ''' </summary>
    Private Sub BtnAddKeyBody()
        '---------------------------------------------
        Dim numKey As Integer
        Dim maskaZon200Bit As String
        Dim nKeyRow As Integer
        Dim varKeyID As String = ""
        Dim clearOrAddKey As String = ""

        numKey = 0

        childKeys = New Keys

        childKeys.ShowDialog()
        varKeyID = CType(childKeys.Tag, String) ' Код ключа с портала из формы "Keys_Manager"
        maskaZon200Bit = ""
        nKeyRow = childKeys.keysZone.RowCount
        ' When the dialog's Tag is -1, the last grid row is left out of the copy.
        If varKeyID = -1 Then
            nKeyRow = nKeyRow - 1
        End If

        clearOrAddKey = ""

        ' Nothing is added when no rows remain or endBttnPrsExtForm is not 2.
        If nKeyRow = 0 Or endBttnPrsExtForm <> 2 Then
            Exit Sub
        End If

        '------------------------------------------------------------------------
        For varIndex = 0 To nKeyRow - 1

            ' Each row takes a new slot. A result of -1 means every slot is used, and rows already
            ' copied stay in both the config and the list.
            numKey = FindMinNumKey()

            If numKey = -1 Then
                MsgBox("Внимание! В системе уже максимальное число ключей = " & maxKey & " ! Для ввода нового ключа, удалите один из существующих. ", MsgBoxStyle.Critical)
                Exit Sub
            End If

            configDateDevice.sectionTM(numKey).maskZon200bit = emptyMaska

            ' Column 6 holds the portal ID, column 5 the key code and column 3 the name. If the
            ' portal ID is present but two characters or shorter, none of the three fields is
            ' written. The slot then keeps its earlier keyID and is listed only if that keyID was
            ' not empty.
            If childKeys.keysZone.Item(6, varIndex).Value IsNot Nothing Then
                If Len(childKeys.keysZone.Item(6, varIndex).Value) > 2 Then
                    configDateDevice.sectionTM(numKey).keyID = CType(childKeys.keysZone.Item(5, varIndex).Value, String)
                    configDateDevice.sectionTM(numKey).keyPortalID = CType(childKeys.keysZone.Item(6, varIndex).Value, String)
                    configDateDevice.sectionTM(numKey).FIO = Trim(CType(childKeys.keysZone.Item(3, varIndex).Value, String))
                End If
            Else
                configDateDevice.sectionTM(numKey).keyID = CType(childKeys.keysZone.Item(5, varIndex).Value, String)
                configDateDevice.sectionTM(numKey).keyPortalID = Nothing
                configDateDevice.sectionTM(numKey).FIO = Trim(CType(childKeys.keysZone.Item(3, varIndex).Value, String))
            End If

            ' The stored number is 1-based, so slot 4 gets numKey 5 and is listed as "005, ...".
            configDateDevice.sectionTM(numKey).numKey = numKey + 1

            If configDateDevice.sectionTM(numKey).keyID <> "" Then

                If numKey < 9 Then
                    clearOrAddKey = "00"
                ElseIf numKey < 99 Then
                    clearOrAddKey = "0"
                Else
                    clearOrAddKey = ""
                End If
                Me.listKey.Items.Add(clearOrAddKey & numKey + 1 & ", " & configDateDevice.sectionTM(numKey).keyID & ", " & configDateDevice.sectionTM(numKey).FIO)

                ' The new item is the last in the list, so its mask goes at Count - 1 to keep
                ' arrKeysMask aligned.
                arrKeysMask(Me.listKey.Items.Count - 1) = emptyMaska

                clearOrAddKey = clearOrAddKey & numKey + 1 & ", " & configDateDevice.sectionTM(numKey).keyID
            End If
        Next
        ' Selecting the last item brings the most recently added key into view.
        If Me.listKey.Items.Count > 0 Then Me.listKey.SelectedItem = listKey.Items(listKey.Items.Count - 1)

    End Sub


    Private Sub BtnCodePortal_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs)

        BtnAddKeyBody()

    End Sub


    Private Sub BtnReadKey_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs)

        ' The portal-code button stays disabled until BtnCancelInputKey_Click enables it again.
        Me.btnCodePortal.Enabled = False
        MsgBox(" Каснитесь ключом считывающего устройства. Подробнее смотри руководство '...', п.N.n ")

    End Sub

    Private Sub BtnCancelInputKey_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs)

        btnCodePortal.Enabled = True

    End Sub


    ''' <summary>
    ''' End stops the application at once, without raising the form closing events.
    ''' </summary>
    Private Sub ExitPRO_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs)
        End
    End Sub


    ''' <summary>
    ''' Deletes the selected key after confirmation. It clears its TM slot, removes the list item
    ''' and shifts arrKeysMask down by one so the masks stay aligned with the list.
    ''' </summary>
    Private Sub BtnDelKey_Body()

        Dim numKey As String = ""
        Dim locIndexListKey As Integer


        locIndexListKey = 0

        If listKey.Items.Count > 0 Then
            If Me.listKey.SelectedIndex < 0 Then Exit Sub
            ' The first three characters are the zero-padded number written by ShowKeys and
            ' BtnAddKeyBody, such as "005". The slot search compares this with each slot's numKey
            ' and stops without changes if none matches.
            numKey = Mid(Trim(CType(listKey.SelectedItem, String)), 1, 3)
            If MsgBox(" Удалить ключ " & numKey & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

            Dim ind As Integer = -1
            For varIndex = 0 To configDateDevice.sectionTM.Length - 1
                If configDateDevice.sectionTM(varIndex).numKey = numKey Then
                    ind = varIndex
                    Exit For
                End If
            Next

            If ind = -1 Then Exit Sub

            ' A blank keyID makes ShowKeys skip this slot from now on.
            configDateDevice.sectionTM(ind).maskZon200bit = ""
            configDateDevice.sectionTM(ind).keyID = ""
            configDateDevice.sectionTM(ind).numKey = -1
            configDateDevice.sectionTM(ind).FIO = ""

            locIndexListKey = Me.listKey.SelectedIndex

            If Me.listKey.Items.Count = locIndexListKey Then arrKeysMask(Me.listKey.Items.Count - 1) = ""

            ' For example, masks A,B,C with index 0 deleted become B,C,C. The extra tail entry is
            ' cleared at the end.
            If Me.listKey.Items.Count > 1 Then
                For varIndex = locIndexListKey + 1 To Me.listKey.Items.Count - 1
                    arrKeysMask(varIndex - 1) = arrKeysMask(varIndex)
                Next
            Else
                arrKeysMask(0) = ""
            End If

            ' After removal, the selection stays at the same position, or moves back one if the
            ' last item was deleted. With 3 items and index 2 deleted, index 1 is selected.
            locIndexListKey = Me.listKey.SelectedIndex
            Me.listKey.Items.RemoveAt(locIndexListKey)
            If Me.listKey.Items.Count > 0 Then
                If Me.listKey.Items.Count < locIndexListKey + 1 Then
                    locIndexListKey = locIndexListKey - 1
                End If

                Me.listKey.SetSelected(locIndexListKey, True)
            End If
        Else
            MsgBox(" Нет ключей для удаления! ")

        End If

        ' Clears the old last entry that the shift left duplicated. With B,C,C the count is 2, so
        ' arrKeysMask(2) becomes "".
        If Me.listKey.Items.Count >= 1 Then
            arrKeysMask(Me.listKey.Items.Count) = ""
        End If

    End Sub


    Private Sub BtnDelKey_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs)
        BtnDelKey_Body()

    End Sub

#End Region ' Обработки Ключей


End Class
