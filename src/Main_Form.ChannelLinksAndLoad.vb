' Links indication channels to device zones on the configuration form, removes devices, and loads
' the configuration when the form opens. Each slot of the 200-entry sectionChInd table holds a
' device address such as "D05" and a zone such as "Z07"; a slot with a blank address is free.
' BtnConnect_Body uses IsChanelBusy and IsZoneBusy to find existing links, clears the old ones,
' writes the new pair through LinkDevZoneToChanInd, and repaints the zone and channel buttons.
' BtnDelObj_Body frees every channel that points to the deleted device and keeps arrPOOMasks in
' step with the device list. Main_Load reads the configuration and its companion files before it
' fills the controls, because the display calls read configDateDevice.
Imports System.Drawing.Design
Imports Microsoft.Win32

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a channel button's current back color to a display color: SaddleBrown or colorOn give
    ''' colorOn, DarkGray gives Gray, and any other color gives colorError. indZone is not read.
    ''' When the channel table is Nothing, Exit Function returns the default Color value.
    ''' </summary>
    Function SetColorZone(ByVal objBtn As Object, ByVal indZone As Integer) As Color
        Dim str1 As String = ""
        Dim inted1 As Integer = 0
        If PrjConstants.configDateDevice.sectionChInd Is Nothing Then Exit Function
        ' objBtn is typed Object, so BackColor is resolved late-bound and CType converts it to
        ' Color before each comparison.
        If (CType(objBtn.BackColor, Color) = Color.SaddleBrown) Or (CType(objBtn.BackColor, Color) = colorOn) Then
            Return colorOn
        Else
            If CType(objBtn.BackColor, Color) = Color.DarkGray Then
                Return Color.Gray
            Else
                Return colorError
            End If
        End If
    End Function

    ''' <summary>
    ''' indZone is 1-based and selects slot indZone-1. A slot whose address is neither blank nor
    ''' "D00" counts as linked, so slot 3 holding "D05" gives colorOn. Zero or a negative index
    ''' leaves early with the default Color value.
    ''' </summary>
    Function SetColorZone(ByVal indZone As Integer) As Color

        If indZone <= 0 Then
            Exit Function
        End If
        If ((Not PrjConstants.configDateDevice.sectionChInd(indZone - 1).adrDev = "") And (Not PrjConstants.configDateDevice.sectionChInd(indZone - 1).adrDev = "D00")) Then
            Return colorOn
        Else
            Return colorOff
        End If
    End Function

    ''' <summary>
    ''' Deletes the device selected in listAdrTypDevMask after confirmation, frees its channels and
    ''' its connected-device entry, then rebuilds the dependent lists and tables.
    ''' </summary>
    Private Sub BtnDelObj_Body()
        Dim str1 As String = "", inted2 As Integer = 0, inted1 As Integer = 0, tmpZone As Integer = 0
        Dim tmpConf As configDataType, strTmp As String
        Dim i, tmpIndx As Integer


        tmpIndx = 0
        tmpZone = 0 : tmpIndx = 0 : tmpConf = configDateDevice
        If ((listAdrTypDevMask.Items.Count > 0) And (Not PrjConstants.configDateDevice.sectionChInd Is Nothing)) Then
            tmpIndx = listAdrTypDevMask.SelectedIndex
            ' The first two characters of the trimmed list item are taken as the device address,
            ' for example "05".
            str1 = Mid(Trim(listAdrTypDevMask.Items(tmpIndx)), 1, 2)
            Select Case MsgBox(" Удалить прибор с адресом " & str1 & " ?", MsgBoxStyle.YesNo, "")
                Case MsgBoxResult.No
                    Exit Sub
            End Select

            ' Scans all 200 slots for the address "D" plus the device number. Slot i maps to
            ' button "CI" & (i+1), with 50 buttons per panel, so slot 72 is CI73 on AddPanel1.
            ' Each matching slot is blanked and its button recolored.
            For i = 0 To 199
                If (configDateDevice.sectionChInd(i).adrDev = "D" & str1) Then
                    configDateDevice.sectionChInd(i).adrDev = ""
                    configDateDevice.sectionChInd(i).adrZone = ""

                    Select Case i
                        Case 0 To 49
                            mainAddPanel.Controls("CI" & (i + 1)).BackColor = colorOff
                            SetColorChInd(mainAddPanel.Controls("CI" & (i + 1)), i + 1)
                        Case 50 To 99
                            AddPanel1.Controls("CI" & (i + 1)).BackColor = colorOff
                            SetColorChInd(AddPanel1.Controls("CI" & (i + 1)), i + 1)
                        Case 100 To 149
                            AddPanel2.Controls("CI" & (i + 1)).BackColor = colorOff
                            SetColorChInd(AddPanel2.Controls("CI" & (i + 1)), i + 1)
                        Case 150 To 199
                            AddPanel3.Controls("CI" & (i + 1)).BackColor = colorOff
                            SetColorChInd(AddPanel3.Controls("CI" & (i + 1)), i + 1)
                    End Select
                End If
            Next

            ' The connected-device array is indexed by address minus one, so "05" clears element
            ' 4. A typeDev of -1 marks the entry as empty. Address "00" stops here, after its
            ' channels were already freed but before the list item is removed.
            inted2 = CInt(str1)
            If (inted2 < 1) Then Exit Sub

            configDateDevice.sectionConctDevice(inted2 - 1).typeDev = -1
            configDateDevice.sectionConctDevice(inted2 - 1).maskForPOO = ""
            configDateDevice.sectionConctDevice(inted2 - 1).name = ""

            ' isBlockChangIndxAdrDev is true only while the item is being removed. Code that
            ' checks it during that change can therefore tell it apart from a user selection.
            isBlockChangIndxAdrDev = True
            listAdrTypDevMask.Items.RemoveAt(tmpIndx)
            isBlockChangIndxAdrDev = False


            If (listAdrTypDevMask.Items.Count > 0) Then
                For i = tmpIndx + 1 To listAdrTypDevMask.Items.Count : arrPOOMasks(i - 1) = arrPOOMasks(i) : Next
            Else
                arrPOOMasks(0) = ""
            End If

            If (listAdrTypDevMask.Items.Count >= 1) Then arrPOOMasks(listAdrTypDevMask.Items.Count) = ""
            totalForDev.Text = ""

            If (listAdrTypDevMask.Items.Count > 0) Then
                ' If the deleted item was the last one, the selection moves back by one so that it
                ' stays in range.
                If (listAdrTypDevMask.Items.Count < (tmpIndx + 1)) Then tmpIndx = tmpIndx - 1
                listAdrTypDevMask.SetSelected(tmpIndx, True)
            Else
                ToolStripMenuItemDel.Enabled = False
            End If
            ' The link table and device list are rebuilt first. The links are then redrawn using
            ' the mask of the device at index 0, but only when that mask is not empty.
            ClearTabLinkPOO() : Call DoAndShowAdrTypMaskDevs()
            strTmp = ""
            strTmp = GetMaskaPOO_OfIndex(0)
            If (strTmp <> "") Then
                ShowDevsLinckNotLinkPOO(strTmp)
            End If
            ' With no devices left, every program tab is cleared. Otherwise the adjusted index is
            ' selected again after the rebuild.
            If (listAdrTypDevMask.Items.Count <= 0) Then
                ClearAllTabsProgram()
            End If
            If (listAdrTypDevMask.Items.Count > 0) Then
                listAdrTypDevMask.SetSelected(tmpIndx, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ищет канал индикации (КИ) в масиве (структуре), по его номеру и проверяет не занят ли 
    ''' отыскиваемый канал индикации.
    ''' </summary>
    ''' <param name="indxCh">Индекс отыскиваемого КИ.</param>
    ''' <param name="adrDev">Вовращаем сюда адрес ПРИБОРА, один из количества, который привязан к 
    ''' отыскиваемому КИ (КИ).</param>
    ''' <param name="numZone">Возвращаем сюда зона прибора.</param>
    ''' <returns>Возвращает 1 - если КИ найден и занят,
    ''' Возращает 0 - если канал индикации не занят,
    ''' -1 - если задан не правильный канал индикации.</returns>
    ''' <remarks></remarks>
    Function IsChanelBusy(ByVal indxCh As Integer, ByRef adrDev As String, ByRef numZone As String) As Integer
        ' Valid channel numbers run from 1 to maxNumChanlIndc. Any other number shows a warning
        ' and returns -1, so callers can simply exit without showing a further message.
        If ((indxCh < 1) Or (indxCh > maxNumChanlIndc)) Then
            MsgBox(" Внимание! Не выбран ни один Канал Индикации (КИ). Перед началом закрепления/открепления КИ, выберите КИ.", _
                           MsgBoxStyle.Critical, "")
            Return -1
        End If

        ' adrDev is written on every valid call, even for a free channel. numZone is written only
        ' when the address starts with "D", which is the sole test for busy.
        adrDev = Trim(PrjConstants.configDateDevice.sectionChInd(indxCh - 1).adrDev)
        If ((Trim(Mid(adrDev, 1, 1))) = "D") Then
            numZone = Trim(PrjConstants.configDateDevice.sectionChInd(indxCh - 1).adrZone)
            Return 1
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Заполняем адрес прибора и его зону в указанную ячейку массива Канала Индикации (КИ).
    ''' </summary>
    ''' <param name="numCh">Номер канала индикации, в который заполняют данные.</param>
    ''' <param name="numAdrDev">Номер привязываемого адреса прибора к КИ(КИ).</param>
    ''' <param name="adrDevChInd">Адрес временно привязан к кнопке выбора КИ.</param>
    ''' <param name="numZoneChInd">Номер зоны из массива КИ по КИ.</param>
    ''' <remarks></remarks>
    Sub LinkDevZoneToChanInd(ByVal numCh As Integer, ByVal numAdrDev As String, _
        ByRef adrDevChInd As String, ByRef numZoneChInd As String)

        ' Both target parameters are ByRef, so callers pass the table fields directly and the link
        ' is written straight into the configuration. The zone is padded to two digits: 7 becomes
        ' "Z07", 12 becomes "Z12", and 0 becomes "Z00".
        adrDevChInd = numAdrDev
        If (numCh > 9) Then
            numZoneChInd = "Z" & numCh
        Else
            numZoneChInd = "Z0" & numCh
        End If
    End Sub

    ''' <summary>
    ''' Переменным зоны и адреса прибора присваивается пустая строка.
    ''' </summary>
    ''' <param name="adrDevChInd">Адрес привязанного прибора к КИ.</param>
    ''' <param name="numZoneChInd">Привязанный номер зоны к КИ.</param>
    ''' <remarks></remarks>
    Sub UnlinkDevZoneToChanInd(ByRef adrDevChInd As String, ByRef numZoneChInd As String)
        ' After this call, IsChanelBusy and IsZoneBusy treat the slot as free because both strings
        ' are blank.
        adrDevChInd = ""
        numZoneChInd = ""
    End Sub

    ''' <summary>
    ''' Ищет принадлежит СКООРДИНИРОВАННО ли вообще данная зона и адрес данного прибора и 
    ''' его зоны каналу индикаци.
    ''' </summary>
    ''' <param name="nDev">Номер прибора.</param>
    ''' <param name="nZone">Номер зоны данного прибора.</param>
    ''' <returns>Возвращает номер КИ КАНАЛа к которому привязана данная зона данного
    ''' прибора, если зона не привязана, то возвращает -1.
    ''' </returns>
    Function IsZoneBusy(ByVal nDev As Integer, ByVal nZone As Integer) As Integer
        ' A linear search that returns the first 1-based channel whose device number and zone
        ' number match. Blank slots are skipped, so CInt never sees an empty string.
        Dim ind As Integer, n As String

        For ind = 1 To maxNumChanlIndc
            If ((Trim(PrjConstants.configDateDevice.sectionChInd(ind - 1).adrDev) <> "") And _
                (Trim(PrjConstants.configDateDevice.sectionChInd(ind - 1).adrZone) <> "")) Then
                ' The leading letter is dropped before conversion: "Z07" gives 7, and on the next
                ' line "D05" gives 5.
                n = CInt(Mid(PrjConstants.configDateDevice.sectionChInd(ind - 1).adrZone, 2))
                If ((CInt(Mid(PrjConstants.configDateDevice.sectionChInd(ind - 1).adrDev, 2)) = nDev) And _
                    (n = nZone)) Then
                    Return ind
                End If
            End If
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Links the current channel (channelCurrent) to the selected device and zone. There are three
    ''' paths: rebinding a busy channel to a zone held elsewhere, moving a busy channel to another
    ''' zone, and linking a free channel.
    ''' </summary>
    Private Sub BtnConnect_Body()
        Dim numDev As String = "", numZone As String = "", adrDev As String = "", numCh As String = ""
        Dim str1 As String = "", inted1 As Integer = 0
        Dim adrDev1 As String = ""
        Dim adrCh1 As String
        Dim inted As Integer = 0, frm1 As Integer = 0
        Dim tmpStr As String = "", resMsgBox As MsgBoxResult, strMsg As String = ""
        Dim inted2 As Integer = 0, inted3 As Integer = 0
        Dim bolIsAdrPPKP As Boolean
        Dim channelObj As typeSelChannel
        Dim tmpStrObj As String = ""
        Dim i As Integer
        Dim strTmp As Integer
        Dim indxZn, oldZn, newZn, indxtmpCh, ind As Integer


        indxZn = 0 : oldZn = 0 : newZn = 0 : indxtmpCh = 0 : ind = 0
        inted = 0
        ' A device must be selected, because its list text supplies the address used in every
        ' branch.
        If ((listAdrTypDevMask.Items.Count > 0) And (listAdrTypDevMask.SelectedIndex > -1)) Then
            adrDev = listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString
        Else
            MsgBox(" Приборы отсутствуют или не выбран прибор! Сперва введите и/или выберите приборы в систему. Смотри руководство.", _
            MsgBoxStyle.OkOnly, "")
            Exit Sub
        End If

        ' The out-of-range message has already been shown by IsChanelBusy, so a result of -1 only
        ' needs to abort.
        inted1 = IsChanelBusy(channelCurrent.channelNum, adrDev1, numZone)
        If (inted1 <= -1) Then Exit Sub

        ' The channel is busy. indxtmpCh is the channel that already holds the selected device's
        ' current zone, or -1 if none does.
        If (inted1 = 1) Then
            tmpStr = " Канал " & channelCurrent.channelNum & " занят. Адрес прибора: " & _
                Mid(adrDev1, 2) & ", зона " & Mid((numZone), 2) & "."
            inted = channelCurrent.numZone
            indxtmpCh = IsZoneBusy(CInt(Mid(adrDev, 1, 3)), channelCurrent.numZone)
            ' Another channel (or no channel) holds this zone, so the user is asked before the
            ' current channel is rebound.
            If (channelCurrent.channelNum <> indxtmpCh) Then
                Select Case MsgBox(tmpStr & vbCr & " Перепривязать Канал Индикации " & channelCurrent.channelNum & _
                    " к зоне " & channelCurrent.numZone & " данного прибора?", MsgBoxStyle.YesNo, "")
                    Case MsgBoxResult.No
                        Exit Sub
                End Select

                ' Compares the two digits of the stored address with the selected device's first
                ' two characters. The old zone's tooltip and color are reset only when the channel
                ' currently belongs to the same device.
                If (Mid((PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev), 2, 2) = Mid(adrDev, 1, 2)) Then
                    Call SetToolTipZoneFree(CInt(Mid(Trim(numZone), 2)))
                    Call SetNewBackColorZone(CInt(Mid(Trim(numZone), 2)), _
                                                colorZoneFree, False)

                    '********************************************************************
                    If (indxtmpCh <> -1) Then
                        ' The channel that previously held the zone is marked unused and its
                        ' button is set to colorOff. The button is looked up on the panel chosen
                        ' by the channel number range.
                        arrChannelIndication(indxtmpCh - 1) = False
                        channelObj.channelObj = tabCtrlConf.Controls("mainAddPanel")
                        Select Case indxtmpCh
                            Case 1 To 50
                                channelObj.channelObj = tabCtrlConf.Controls("mainAddPanel")
                            Case 51 To 100
                                channelObj.channelObj = tabCtrlConf.Controls("AddPanel1")
                            Case 100 To 150
                                channelObj.channelObj = tabCtrlConf.Controls("AddPanel2")
                            Case 151 To maxNumChanlIndc
                                channelObj.channelObj = tabCtrlConf.Controls("AddPanel3")
                        End Select
                        channelObj.channelName = "CI" & indxtmpCh.ToString
                        channelObj.channelNum = indxtmpCh
                        channelObj.channelObj = channelObj.channelObj.Controls(channelObj.channelName)
                        channelObj.channelObj.BackColor = colorOff
                    End If
                End If

                ' The previous holder's slot is blanked and the old zone's entry in zoneLinkChnInd
                ' is set to -1, so a zone ends up linked to one channel.
                If (indxtmpCh <> -1) Then
                    configDateDevice.sectionChInd(indxtmpCh - 1).adrDev = ""
                    configDateDevice.sectionChInd(indxtmpCh - 1).adrZone = ""
                    zoneLinkChnInd(CInt(Mid((numZone), 2))) = -1

                End If

                ' The new device and zone are written directly into the current channel's slot
                ' through the ByRef parameters.
                LinkDevZoneToChanInd( _
                    channelCurrent.numZone, "D" & Mid(adrDev, 1, 2), _
                    PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, _
                    PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)

                Call SetNewBackColorZone(channelCurrent.numZone, colorOn, True)
                numZone = Mid(Trim(PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone), 2)
                Call SetToolTipForZoneNew(numZone, channelCurrent.channelNum)

            Else
                ' This channel already holds the zone. If its stored zone equals the requested
                ' zone, nothing changes. Otherwise the link moves to the new zone within the same
                ' channel.
                If (CInt(Mid((Trim(numZone)), 2)) = inted) Then
                    Exit Sub
                Else
                    Select Case MsgBox(tmpStr & vbCr & " Привязать канал индикации " & _
                    channelCurrent.channelNum & " к зоне " & channelCurrent.numZone & " данного прибора?", _
                        MsgBoxStyle.YesNo, "")
                        Case MsgBoxResult.No
                            Exit Sub
                    End Select
                End If

                ' The old zone's display is freed before the new zone is marked and written, so
                ' both zones are repainted.
                Call SetToolTipZoneFree(CInt(Mid(Trim(numZone), 2)))
                Call SetNewBackColorZone(CInt(Mid(Trim(numZone), 2)), _
                                           colorZoneFree, False)

                Call SetToolTipForZoneNew(channelCurrent.numZone, channelCurrent.channelNum)
                Call SetNewBackColorZone(channelCurrent.numZone, colorOn, True)
                LinkDevZoneToChanInd( _
                        channelCurrent.numZone, "D" & Mid(adrDev, 1, 2), _
                        PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, _
                        PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)
            End If
        Else
            ' Panel-type devices, whose list text contains "панель" or one of the listed type
            ' strings, are given zone 0.
            bolIsAdrPPKP = False
            bolIsAdrPPKP = InStr(listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString, "панель") > 0 Or _
                           InStr(listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString, typeVectorMPStr) > 0 Or _
                           InStr(listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString, typeVectorMRStr) > 0 Or _
                           InStr(listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString, typeAddPanelStr) > 0 Or _
                           InStr(listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString, typeMainPanelStr) > 0
            If (bolIsAdrPPKP) Then
                channelCurrent.numZone = 0
            End If
            tmpStr = " Канал №" & channelCurrent.channelNum & " не занят. Адрес прибора:" & Mid(adrDev, 1, 2) _
                     & " №зоны " & channelCurrent.numZone
            Select Case MsgBox(tmpStr & vbCr & " Привязать канал индикации " & _
               channelCurrent.channelNum & " к данному прибору?", MsgBoxStyle.YesNo, "")
                Case MsgBoxResult.No
                    Exit Sub
            End Select

            ' If the requested zone is already linked to another channel, that slot is cleared
            ' first.
            inted1 = IsZoneBusy(CInt(Mid((adrDev), 1, 3)), channelCurrent.numZone)

            If ((inted1 >= 1) And (inted1 <= maxNumChanlIndc)) Then
                configDateDevice.sectionChInd(inted1 - 1).adrDev = ""
                configDateDevice.sectionChInd(inted1 - 1).adrZone = ""
                ShowActualInfPanels()
            End If

            ' The selected zone is used only while the zone panel is visible and enabled.
            ' Otherwise zone 0 is stored as "Z00".
            If ((panelZones.Visible = True) And (panelZones.Enabled = True)) Then
                LinkDevZoneToChanInd( _
                    channelCurrent.numZone, "D" & Mid((adrDev), 1, 2), _
                    PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, _
                    PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)
            Else
                LinkDevZoneToChanInd( _
                    0, "D" & Mid((adrDev), 1, 2), _
                    PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, _
                    PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)
            End If

            numZone = Mid((Trim((PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone))), 2)
            Call SetToolTipForZoneNew(numZone, channelCurrent.channelNum)

            ' zoneLinkChnInd is written here only for zone numbers 0 to 52.
            If ((numZone > -1) And (numZone <= 52)) Then
                zoneLinkChnInd(CInt(numZone)) = channelCurrent.channelNum
            End If

            Call SetNewBackColorZone(CInt(numZone), colorOn, True)
        End If

        ' The common tail marks the channel used, recolors its button from the new slot contents,
        ' and records which channel owns the zone.
        arrChannelIndication(channelCurrent.channelNum - 1) = True

        channelCurrent.channelObj.BackColor = SetColorChInd(channelCurrent.channelObj, channelCurrent.channelNum)
        zoneLinkChnInd(channelCurrent.numZone) = channelCurrent.channelNum

        numCh = Trim(PrjConstants.configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)
        inted2 = -1
        ' Parses the zone number from the stored zone text, so "Z07" gives 7. This number is what
        ' the two display calls below use.
        inted2 = CInt(Mid(numCh, 2, numCh.Length))

        Call ShowDevNZonChInd(inted2.ToString, channelCurrent.channelNum)

        adrDev = Trim(adrDev)
        ' The device address passed for display is the text of the list item before its first
        ' comma.
        strTmp = InStr(1, adrDev, ",")
        Call ShowChIndDevNZon(inted2.ToString, Mid(adrDev, 1, (strTmp - 1)))

        ' Вывод информации об объектах с прибора.
        ShowActualInfPanels()
    End Sub

    ''' <param name="arrParam">Массив считанных слов из энергонезависимой памяти.</param>
    ''' <returns>При возвращений пустой строки,то ошибки в версии ПО нет. В противном случаи,
    ''' версия PO программы не соответствует версии PO платы или не поддержывается.
    ''' </returns>
    Function CheckVERAndREVConfig(ByVal arrParam() As Byte) As String
        Dim strMsg As String = ""
        Dim ret_ As String = ""

        If (strMsg.Length > 0) Then
            ret_ = " Внимание! Выбирите другую конфигурацию для чтения. " & strMsg
        End If
        Return ret_
    End Function

    ''' <summary>
    ''' Returns the folder part of a path, including the final backslash. For example,
    ''' "C:\cfg\dev.cfg" gives "C:\cfg\", and text with no backslash gives "".
    ''' </summary>
    Function GetPathToFile(ByVal pathToFileAndNameFile As String) As String
        Dim inted1 As Integer
        inted1 = InStr(pathToFileAndNameFile, "\", vbBinaryCompare)
        ' Each InStr call starts one character after the last match, so the loop stops on the
        ' final backslash.
        Do While (inted1 > 0)
            If (InStr(inted1 + 1, pathToFileAndNameFile, "\", vbBinaryCompare) <= 0) Then
                Exit Do
            Else
                inted1 = InStr(inted1 + 1, pathToFileAndNameFile, "\", vbBinaryCompare)
            End If
        Loop

        If (inted1 > 0) Then
            pathToFileAndNameFile = Mid((pathToFileAndNameFile), 1, inted1)
            Return pathToFileAndNameFile
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Prepares the form on load. It reads the configuration, the key file and the device file,
    ''' then fills every control from the loaded data. Any exception ends the load with a message.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim runsProg As Boolean
        Dim pathOfProgramm As String = ""
        Dim custFormat As DateTime = Now
        Dim str2 As String, str1 As String, pathFileLog As String

        ' The time-stamp pattern is hours, minutes and seconds followed by day, month and year,
        ' with ".log" appended.
        pathFileLog = "HH_mm_ss dd-MM-yyyy"
        str1 = Format(custFormat, pathFileLog) & ".log"
        pathFileLog = Application.StartupPath
        Try
            FORMAT2_0 = FORMAT2_0_IsNot

            ' [0х00 для 1В2000(3Ф2000) стандарта ; 0хF0 - для 1В1002Т стандарта 2000]
            configDateDevice.head_.format = FORMAT2_0_IsNot
            tabRele.Tag = True
            channelCurrent.numZone = 0

            Dim tmpCh(maxNumChanlIndc - 1) As chIndType

            totalForDev.Text = ""


            Dim strPathTmp, strTmpData As String, indTmp As Integer

            ' All 200 key-link and channel-command flags are reset before the configuration is
            ' read.
            For i As Integer = 0 To 199 : ISChnIndLinkKeys(i) = False : ISChnIndLinkChComm(i) = False : Next

            ' The channel table is copied into the local tmpCh before and after
            ' TransGeneralZonToNumZon runs, after which zones are in numbered form.
            Call ReadConfFileDev(FirstStartPro)


            For indTmp = 1 To maxNumChanlIndc
                tmpCh(indTmp - 1).adrDev = configDateDevice.sectionChInd(indTmp - 1).adrDev
                tmpCh(indTmp - 1).adrZone = configDateDevice.sectionChInd(indTmp - 1).adrZone
            Next

            Call TransGeneralZonToNumZon()
            For indTmp = 1 To maxNumChanlIndc
                tmpCh(indTmp - 1).adrDev = configDateDevice.sectionChInd(indTmp - 1).adrDev
                tmpCh(indTmp - 1).adrZone = configDateDevice.sectionChInd(indTmp - 1).adrZone
            Next

            ' The key file and device file are read from the folder of pathToFileGlobal, which is
            ' also kept in pathToFileGlobalNoNFile.
            strPathTmp = GetPathToFile(pathToFileGlobal)
            pathToFileGlobalNoNFile = strPathTmp
            Call ReadAllInfoKeysFileDev(strPathTmp)
            Call ReadAllInfoDevicesFileDev(strPathTmp)
            indTmp = 0
            ToolStripMenuItemDel.Enabled = False
            btnUnpinAllZones.Enabled = False
            ' Runs after all the reads, because it displays what they loaded.
            Call ShowAllParmsConf()
            If (listAdrTypDevMask.SelectedIndex >= 0) Then
                curAdrDev.Text = listAdrTypDevMask.Items(0).ToString
                curNumZone.Text = channelCurrent.numZone
            End If
            If (listKey.Items.Count > 0) Then
                listKey.SetSelected(0, True)
            End If
            If (listAddrPOOFLink.Items.Count > 0) Then
                listAddrPOOFLink.SelectedIndex = 0
            End If
            ActivateButtonIsChnInd()

            strTmpData = ""
            setting.cbSpecModeDublChanComm.Enabled = True
            ' Checks the first 41 connected-device entries. If any has a typeDev above zero, the
            ' duplicate-channel checkbox on childSetting is disabled, while the one on setting was
            ' enabled just before.
            For indTmp = 0 To 40
                If (configDateDevice.sectionConctDevice(indTmp).typeDev > 0) Then
                    childSetting.cbSpecModeDublChanComm.Enabled = False
                    Exit For
                End If
            Next
            FeelNLineCryptWait()
            tabCtrl_.SelectedTab = tabCtrlConf
            showLinkDevZoneWithChInd.Enabled = False
            If (Not (Me.IsHandleCreated)) Then
                MsgBox(" Внимание! Дискриптор окна ещё не созадн (IsHandleCreated=false).")
            End If

        Catch ex As Exception
            MsgBox(" Привет! Внимание! В процедуре Main_Load произошла ошибка и возможно причина 'Невозможно вызвать Invoke или BeginInvoke для элемента управления до завершения создания дескриптора окна'.")
            Exit Sub
        End Try
    End Sub

    Private Sub FeelNLineCryptWait()
        If (configDateDevice.sectionHighwayRS485.numHighway = 1) Then
            rbNlineIs1.Checked = True
        Else
            rbNlineIs2.Checked = True
        End If

        'Признак "Использование шифрования" 
        '1 – используется шифрование; 0 – нет шифрования 
        If (configDateDevice.sectionHighwayRS485.encryption = 1) Then
            cbIsCrypt.Checked = True
        Else
            cbIsCrypt.Checked = False
        End If
        'Максимальная длина передаваемого пакета: 
        '1 – 200 мс (только для старых версий ПО); 
        '0 – 50 мс 
        If (configDateDevice.sectionHighwayRS485.maxLenTrans = 1) Then
            rbWait200ms.Checked = True
        Else
            rbWait50ms.Checked = True
        End If
    End Sub


End Class
