' Handles the right-click menus of the 200 indication-channel buttons and the eight alert-group
' list boxes on the main form. A right-click on any CI button stores the button and its channel
' number in channelCurrent. The menu Opening handler and the menu actions then read that stored
' channel. Unpinning keeps three structures in step: the channel entries in
' configDateDevice.sectionChInd, the per-channel flags in arrChannelIndication and the per-zone
' links in zoneLinkChnInd, where -1 marks a zone with no channel. Zone buttons are then repainted
' with colorZoneFree and given a free tooltip. The alert-group boxes start copy drags and record
' the source group in numGroupAlertsSource.
Imports conf_Mitavik_KP.PrjConstants

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ' Для запоминания состояния Каналов Индикации

    ' Для запоминания цвета и ToolTipText свободных зон

    ' Для количества Зон в группе Z*

    Private Sub BtnUnpinAllZones_()
        ' Unlinks every indication channel bound to the selected device after one confirmation,
        ' then clears those channel entries and refreshes the info panels.
        Dim numZone As Integer

        Dim strNumRemoteService As String
        Dim strZoneGeneralized As String
        Dim strObjects As String = ""
        Dim numDev As Integer = 0
        strNumRemoteService = ""
        numZone = 0
        strZoneGeneralized = ""

        ' Exits silently when the device list is empty or the channel section was never loaded.
        ' VB's Or evaluates both sides, so neither check may itself fail.
        If listAdrTypDevMask.Items.Count <= 0 Or configDateDevice.sectionChInd Is Nothing Then
            Exit Sub
        End If
        numDev = listAdrTypDevMask.SelectedIndex

        If numDev <= -1 Then
            Exit Sub
        End If
        ' The device number is the first two characters of the trimmed list item, for example "07
        ' …" gives "07". It is matched against adrDev as "D07".
        strNumRemoteService = Mid(Trim(listAdrTypDevMask.Items.Item(numDev)), 1, 2)
        Dim i As Integer
        i = 0
        ' Builds the zone list for the warning from zoneLinkChnInd entries 0 to 51 that are not
        ' -1. For example, zones 3 and 7 linked give ",3,7".
        For i = 0 To 51
            If zoneLinkChnInd(i) <> -1 Then
                strObjects = strObjects & ("," & i)
            End If
        Next
        ' Mid from position 2 drops the leading comma, so ",3,7" becomes "3,7". An empty list is
        ' left empty.
        If strObjects.Length > 0 Then
            strObjects = Mid(strObjects, 2)
        End If

        Dim nReturn As Integer
        nReturn = MsgBox(" Внимание! Все каналы индикации будут отвязаны от зон прибора с номерами: " & _
                         strObjects & ". Продолжить?", MsgBoxStyle.YesNo)
        ' Answering No returns before any configuration or zone state has changed.
        If nReturn = vbNo Then Exit Sub

        ' First pass over all 200 channel entries. The zone number is characters 2–3 of adrZone,
        ' for example "Z12" gives 12. Non-numeric text there makes the conversion throw.
        For i = 0 To 199
            If configDateDevice.sectionChInd(i).adrDev = "D" & strNumRemoteService Then
                strZoneGeneralized = Mid(Trim(configDateDevice.sectionChInd(i).adrZone), 2, 2)
                numZone = CType(strZoneGeneralized, Integer)


                ' The zone that matches channelCurrent.numZone is repainted with the last argument
                ' True, and every other zone with False.
                If channelCurrent.numZone = numZone Then
                    SetNewBackColorZone(numZone, colorZoneFree, True)
                Else
                    SetNewBackColorZone(numZone, colorZoneFree, False)
                End If

                ' Marks channel i as free and clears the zone's link, so zoneLinkChnInd(numZone)
                ' no longer counts in the warning list above.
                arrChannelIndication(i) = False
                zoneLinkChnInd(numZone) = -1

                SetToolTipZoneFree(numZone)
                Me.SetNewBackColorZone(numZone, colorZoneFree, False)
            End If
        Next

        ' The address fields are cleared in a second pass, after every matching entry has had its
        ' adrZone read in the first pass. Clearing adrDev earlier would stop the entry from
        ' matching.
        For i = 0 To 199
            If configDateDevice.sectionChInd(i).adrDev = "D" & strNumRemoteService Then
                configDateDevice.sectionChInd(i).adrDev = ""
                configDateDevice.sectionChInd(i).adrZone = ""
            End If
        Next

        ' Redraws both info panels so they reflect the cleared channel entries.
        ShowActualInfPanels()
        ShowActualInfPanelsAdd1()

        MsgBox("Операция завершена.")
    End Sub

    Private Sub BtnWriteNLineCryptWait_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteNLineCryptWait.Click
        If (rbNlineIs1.Checked = True) Then
            configDateDevice.sectionHighwayRS485.numHighway = 1
        Else
            configDateDevice.sectionHighwayRS485.numHighway = 2
        End If

        If (cbIsCrypt.Checked = True) Then
            configDateDevice.sectionHighwayRS485.encryption = 1
        Else
            configDateDevice.sectionHighwayRS485.encryption = 0
        End If

        ' maxLenTrans is 1 when the 200 ms wait is chosen and 0 for 50 ms, as FeelNLineCryptWait
        ' reads it. These values are written only into configDateDevice.sectionHighwayRS485.
        If (rbWait200ms.Checked = True) Then
            configDateDevice.sectionHighwayRS485.maxLenTrans = 1
        Else
            configDateDevice.sectionHighwayRS485.maxLenTrans = 0
        End If
    End Sub

    Private Sub SetWindConf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles setWindConf.Click
        ' Shows the settings dialog modally with this form as owner. The call returns only after
        ' the dialog closes.
        childSetting.ShowDialog(Me)

        If childSetting.DialogResult = Windows.Forms.DialogResult.OK Then
        End If
    End Sub

    ''' <summary>
    ''' One handler for all 200 channel buttons. Only the right button has an effect, recording
    ''' which channel the context menu will act on.
    ''' </summary>
    Private Sub CI_1_50_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
            CI1.MouseDown, CI2.MouseDown, CI3.MouseDown, CI4.MouseDown, CI5.MouseDown, CI6.MouseDown, CI7.MouseDown, CI8.MouseDown, CI9.MouseDown, CI10.MouseDown, _
            CI11.MouseDown, CI12.MouseDown, CI13.MouseDown, CI14.MouseDown, CI15.MouseDown, CI16.MouseDown, CI17.MouseDown, CI18.MouseDown, CI19.MouseDown, CI20.MouseDown, _
            CI21.MouseDown, CI22.MouseDown, CI23.MouseDown, CI24.MouseDown, CI25.MouseDown, CI26.MouseDown, CI27.MouseDown, CI28.MouseDown, CI29.MouseDown, CI30.MouseDown, _
            CI31.MouseDown, CI32.MouseDown, CI33.MouseDown, CI34.MouseDown, CI35.MouseDown, CI36.MouseDown, CI37.MouseDown, CI38.MouseDown, CI39.MouseDown, CI40.MouseDown, _
            CI41.MouseDown, CI42.MouseDown, CI43.MouseDown, CI44.MouseDown, CI45.MouseDown, CI46.MouseDown, CI47.MouseDown, CI48.MouseDown, CI49.MouseDown, CI50.MouseDown, _
            CI51.MouseDown, CI52.MouseDown, CI53.MouseDown, CI54.MouseDown, CI55.MouseDown, CI56.MouseDown, CI57.MouseDown, CI58.MouseDown, CI59.MouseDown, CI60.MouseDown, _
            CI61.MouseDown, CI62.MouseDown, CI63.MouseDown, CI64.MouseDown, CI65.MouseDown, CI66.MouseDown, CI67.MouseDown, CI68.MouseDown, CI69.MouseDown, CI70.MouseDown, _
            CI71.MouseDown, CI72.MouseDown, CI73.MouseDown, CI74.MouseDown, CI75.MouseDown, CI76.MouseDown, CI77.MouseDown, CI78.MouseDown, CI79.MouseDown, CI80.MouseDown, _
            CI81.MouseDown, CI82.MouseDown, CI83.MouseDown, CI84.MouseDown, CI85.MouseDown, CI86.MouseDown, CI87.MouseDown, CI88.MouseDown, CI89.MouseDown, CI90.MouseDown, _
            CI91.MouseDown, CI92.MouseDown, CI93.MouseDown, CI94.MouseDown, CI95.MouseDown, CI96.MouseDown, CI97.MouseDown, CI98.MouseDown, CI99.MouseDown, CI100.MouseDown, _
            CI101.MouseDown, CI102.MouseDown, CI103.MouseDown, CI104.MouseDown, CI105.MouseDown, CI106.MouseDown, CI107.MouseDown, CI108.MouseDown, CI109.MouseDown, CI110.MouseDown, _
            CI111.MouseDown, CI112.MouseDown, CI113.MouseDown, CI114.MouseDown, CI115.MouseDown, CI116.MouseDown, CI117.MouseDown, CI118.MouseDown, CI119.MouseDown, CI120.MouseDown, _
            CI121.MouseDown, CI122.MouseDown, CI123.MouseDown, CI124.MouseDown, CI125.MouseDown, CI126.MouseDown, CI127.MouseDown, CI128.MouseDown, CI129.MouseDown, CI130.MouseDown, _
            CI131.MouseDown, CI132.MouseDown, CI133.MouseDown, CI134.MouseDown, CI135.MouseDown, CI136.MouseDown, CI137.MouseDown, CI138.MouseDown, CI139.MouseDown, CI140.MouseDown, _
            CI141.MouseDown, CI142.MouseDown, CI143.MouseDown, CI144.MouseDown, CI145.MouseDown, CI146.MouseDown, CI147.MouseDown, CI148.MouseDown, CI149.MouseDown, CI150.MouseDown, CI151.MouseDown, CI152.MouseDown, CI153.MouseDown, CI154.MouseDown, CI155.MouseDown, CI156.MouseDown, CI157.MouseDown, CI158.MouseDown, _
            CI159.MouseDown, CI160.MouseDown, CI161.MouseDown, CI162.MouseDown, CI163.MouseDown, CI164.MouseDown, CI165.MouseDown, CI166.MouseDown, CI167.MouseDown, CI168.MouseDown, _
            CI169.MouseDown, CI170.MouseDown, CI171.MouseDown, CI172.MouseDown, CI173.MouseDown, CI174.MouseDown, CI175.MouseDown, CI176.MouseDown, CI177.MouseDown, CI178.MouseDown, _
            CI179.MouseDown, CI180.MouseDown, CI181.MouseDown, CI182.MouseDown, CI183.MouseDown, CI184.MouseDown, CI185.MouseDown, CI186.MouseDown, CI187.MouseDown, CI188.MouseDown, _
            CI189.MouseDown, CI190.MouseDown, CI191.MouseDown, CI192.MouseDown, CI193.MouseDown, CI194.MouseDown, CI195.MouseDown, CI196.MouseDown, CI197.MouseDown, CI198.MouseDown, _
            CI199.MouseDown, CI200.MouseDown
        If e.Button = MouseButtons.Right Then
            ' The button caption is the channel number, so "17" gives channelNum 17. A caption
            ' that is not numeric makes CInt throw.
            If CType(sender, Button).Text <> "" Then
                channelCurrent.channelNum = CInt(CType(sender, Button).Text)
                channelCurrent.channelObj = CType(sender, Button)
            Else
                ' An empty caption sets channelNum to -1 and leaves channelObj pointing at the
                ' previously stored button.
                channelCurrent.channelNum = -1
            End If
        End If
    End Sub
    Private Sub ToolStripMenuItemDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemDel.Click
        ' Deletion is done entirely by BtnDelObj_Body.
        Me.BtnDelObj_Body()
    End Sub

    Private Sub ToolStripMenuItemFix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemFix.Click
        ' Reads the 20 commutation-channel entries of sectionChCommut into a local array before
        ' and after linking through BtnConnect_Body.
        Dim arrBackupChComm(19) As typeChComm
        Dim i As Integer = 0

        'Сохранение информации Выходов в варем. массив
        While i <= 19
            arrBackupChComm(i).numRelayModul = configDateDevice.sectionChCommut(i).numRelayInRelayModul
            arrBackupChComm(i).numRelayInRelayModul = configDateDevice.sectionChCommut(i).numRelayInRelayModul
            arrBackupChComm(i).codeTypeCC = configDateDevice.sectionChCommut(i).codeTypeCC
            arrBackupChComm(i).delayTripCC = configDateDevice.sectionChCommut(i).delayTripCC
            arrBackupChComm(i).timeWorkCC = configDateDevice.sectionChCommut(i).timeWorkCC
            arrBackupChComm(i).isFree = configDateDevice.sectionChCommut(i).isFree
            i += 1
        End While

        ' Сохраняются каналв индикации привязанные к зонам прибора
        Me.BtnConnect_Body()

        ' Second read of the same 20 entries, taken after BtnConnect_Body has run.
        i = 0
        While i <= 19
            arrBackupChComm(i).numRelayModul = configDateDevice.sectionChCommut(i).numRelayInRelayModul
            arrBackupChComm(i).numRelayInRelayModul = configDateDevice.sectionChCommut(i).numRelayInRelayModul
            arrBackupChComm(i).codeTypeCC = configDateDevice.sectionChCommut(i).codeTypeCC
            arrBackupChComm(i).delayTripCC = configDateDevice.sectionChCommut(i).delayTripCC
            arrBackupChComm(i).timeWorkCC = configDateDevice.sectionChCommut(i).timeWorkCC
            arrBackupChComm(i).isFree = configDateDevice.sectionChCommut(i).isFree
            i += 1
        End While
    End Sub

    Private Sub FixChanIndWithKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fixChanIndWithKeys.Click
        ' Linking a channel to keys is done by BtnLinkKeyGraf_Body.
        Me.BtnLinkKeyGraf_Body()
    End Sub

    Private Sub UndockChanIndWithKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles undockChanIndWithKeys.Click
        ' Unlinking a channel from keys is done by BtnUnlinkKeyGraf_Body.
        Me.BtnUnlinkKeyGraf_Body()
    End Sub

    Private Sub ShowAllKeysChnInd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showAllKeysChnInd.Click
        ' Only reports the menu choice and makes the key list visible. Its contents are not
        ' changed here.
        Me.statusBarMy_1.Text = "Выбран пункт меню 'Показать все ключи Канала Индикации'"
        Me.listKeyOfChnInd.Visible = True
    End Sub

    Private Sub DelAllKeysChnInd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delAllKeysChnInd.Click
        Dim infKeys As String
        Dim i As Integer
        infKeys = ""
        ' Joins every key list item as "item; " so the prompt shows, for example, "1 A; 2 B; ". An
        ' empty list gives an empty string.
        For i = 0 To Me.listKeyOfChnInd.Items.Count - 1
            infKeys = infKeys & Me.listKeyOfChnInd.Items.Item(i) & "; "
        Next

        ' Answering No returns before any key is unlinked.
        If MsgBox("Отвязать все ключи канала индикации? " & vbCr & "Ключи (номер, ИД): " & infKeys, MsgBoxStyle.YesNo) = vbNo Then Exit Sub

        ' Acts on lastNumChnIndClickMouse, not on channelCurrent.channelNum.
        UnlinkAllKeyOfChInd(Me.lastNumChnIndClickMouse)

        Me.statusBarMy_1.Text = "Выбран пункт меню 'Удалить все ключи канала индикации'"
    End Sub

    Private Sub Button251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This method has no Handles clause, so no control event is bound to it by declaration.
        DeselectAllZone()
    End Sub

    ''' <summary>
    ''' Undocks one channel, then refreshes the device view, checks the configuration and redraws
    ''' the key links, in that order, so each step sees the unpinned state.
    ''' </summary>
    Private Sub ToolStripMenuItemUndock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemUndock.Click
        Dim arrBackupChComm() As typeChComm
        Dim numDev As Integer = 0
        numDev = listAdrTypDevMask.SelectedIndex

        'Сохранение информации Выходов в варем. массив
        ReDim arrBackupChComm(19)
        Dim i As Integer = 0
        ' Reads the 20 sectionChCommut entries into the local array before the unpin.
        While i <= 19
            arrBackupChComm(i).numRelayModul = configDateDevice.sectionChCommut(i).numRelayInRelayModul
            arrBackupChComm(i).numRelayInRelayModul = configDateDevice.sectionChCommut(i).numRelayInRelayModul
            arrBackupChComm(i).codeTypeCC = configDateDevice.sectionChCommut(i).codeTypeCC
            arrBackupChComm(i).delayTripCC = configDateDevice.sectionChCommut(i).delayTripCC
            arrBackupChComm(i).timeWorkCC = configDateDevice.sectionChCommut(i).timeWorkCC
            arrBackupChComm(i).isFree = configDateDevice.sectionChCommut(i).isFree
            i += 1
        End While

        ' btnUnpin_body may return early after a message or a No answer. The refresh steps below
        ' still run in that case.
        Me.btnUnpin_body()
        ShowChangeListDevices_SelectedIndexChanged_Body()

        CheckReadingConfWitoutReafConf()        ' Проверка конфигурации - есть ли чего считывать?

        i = 0
        ' Second read of sectionChCommut, after the device view refresh and configuration check.
        While i <= 19
            arrBackupChComm(i).numRelayModul = configDateDevice.sectionChCommut(i).numRelayInRelayModul
            arrBackupChComm(i).numRelayInRelayModul = configDateDevice.sectionChCommut(i).numRelayInRelayModul
            arrBackupChComm(i).codeTypeCC = configDateDevice.sectionChCommut(i).codeTypeCC
            arrBackupChComm(i).delayTripCC = configDateDevice.sectionChCommut(i).delayTripCC
            arrBackupChComm(i).timeWorkCC = configDateDevice.sectionChCommut(i).timeWorkCC
            arrBackupChComm(i).isFree = configDateDevice.sectionChCommut(i).isFree
            i += 1
        End While

        ' Redraws key links for channels after the undock.
        ShowKeyLinkChnInd()

        i = 0
        ' Third read of sectionChCommut, after ShowKeyLinkChnInd.
        While i <= 19
            arrBackupChComm(i).numRelayModul = configDateDevice.sectionChCommut(i).numRelayInRelayModul
            arrBackupChComm(i).numRelayInRelayModul = configDateDevice.sectionChCommut(i).numRelayInRelayModul
            arrBackupChComm(i).codeTypeCC = configDateDevice.sectionChCommut(i).codeTypeCC
            arrBackupChComm(i).delayTripCC = configDateDevice.sectionChCommut(i).delayTripCC
            arrBackupChComm(i).timeWorkCC = configDateDevice.sectionChCommut(i).timeWorkCC
            arrBackupChComm(i).isFree = configDateDevice.sectionChCommut(i).isFree
            i += 1
        End While
    End Sub

    ''' <summary>
    ''' Unlinks the single channel in channelCurrent from its zone after a confirmation, then
    ''' recolors the channel button.
    ''' </summary>
    Private Sub btnUnpin_body()

        Dim numZone As Integer      ' номер зоны к которой привязан ИЗ берется из списка, а не из системной переменной
        Dim infZone As String = ""
        Dim infPanel As String = ""
        Dim infUndock As String = ""
        Dim numRemoteService As Integer
        Dim nameHW As String = ""
        Dim k As Integer     ' Значения, которые возвращает IsChanelBusy (0, 1, -1)

        ' Если не выполнено Открепление одного ИЗ - показываем ошибку

        If listAdrTypDevMask.Items.Count <= 0 Or listAdrTypDevMask.SelectedIndex <= -1 Then
            ' Reports an error when no device is listed or none is selected. With Or, both
            ' conditions are evaluated.
            MsgBox(" Приборы отсутствуют или не выбран прибор! " & _
                   "Сперва введите и/или выберите приборы в систему. Смотри руководство.")
            Exit Sub
        Else
            ' Holds the full item text here. It is cut to its first two characters once the
            ' channel is known to be bound.
            nameHW = listAdrTypDevMask.Items.Item(listAdrTypDevMask.SelectedIndex).ToString
        End If

        ' Выясняем - Канал Индикации Свободен или привязан, номер привязанной Зоны и МАСКУ Прибора, к которой привязан ИЗ
        k = IsChanelBusy(channelCurrent.channelNum, infPanel, infZone)

        ' A negative result exits without a message. Zero means the channel is free and is
        ' reported. Any other value continues, with infPanel and infZone describing the binding.
        If k <= -1 Then
            Exit Sub
        ElseIf k = 0 Then
            MsgBox("Внимание! Канали Индикации свободен, в состоянии откреплен. Операция открепления не имеет смысла")
            Exit Sub
        End If

        ' The zone number compared below comes from channelCurrent, not from infZone.
        numZone = channelCurrent.numZone
        nameHW = Mid(Trim(nameHW), 1, 2)
        numRemoteService = 0
        ' The two-character device prefix becomes an integer, so "05" gives 5. Non-numeric text
        ' makes the conversion throw.
        numRemoteService = CType(nameHW, Integer)


        ' A generalized zone ("Z*" or "z*") has no number of its own. It is resolved from the
        ' device type, the subtype and the zero-based channel index, so channel 5 passes 4.
        ' Device number N lives at index N-1 of sectionConctDevice.
        If infZone = "z*" Or infZone = zoneTotalStr Then
            infZone = "Z" & GetNumGeneralizedZone(configDateDevice.sectionConctDevice(numRemoteService - 1).typeDev, _
                                                  configDateDevice.sectionConctDevice(numRemoteService - 1).subTypeDev, _
                                                  channelCurrent.channelNum - 1)
        End If

        ' Takes the first branch only when the bound zone equals channelCurrent.numZone and the
        ' bound panel is the selected device, for example "Z12" with numZone 12 and infPanel "D05"
        ' with prefix "05". And evaluates both parts, so a non-numeric zone tail throws even when
        ' the panel differs.
        If CType(Mid(Trim(infZone), 2), Integer) = numZone And "D" & nameHW = infPanel Then
            infUndock = vbCr & " Отвязать канал индикации " & channelCurrent.channelNum & _
                        " от Зоны " & Mid(Trim(infZone), 2) & " Прибора " & Mid(Trim(infPanel), 2) & " ?"

            ' Answering No returns before any state changes.
            If MsgBox(infUndock, MsgBoxStyle.YesNo) = vbNo Then
                Exit Sub
            End If
            ' Channels are numbered from 1 but stored from index 0, so channel 5 reads
            ' sectionChInd(4).
            UnlinkDevZoneToChanInd(configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, _
                                   configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)

            'Сброс состояния канала индикации
            arrChannelIndication(channelCurrent.channelNum - 1) = False
            ' Indexed by channelCurrent.numZone, which in this branch equals the zone number
            ' parsed from infZone.
            zoneLinkChnInd(channelCurrent.numZone) = -1

            ' Only this branch restores the zone's tooltip and free color.
            Me.SetToolTipZoneFree(CType(Mid(Trim(infZone), 2), Integer))

            Me.SetNewBackColorZone(CType(Mid(Trim(infZone), 2), Integer), colorZoneFree, True)
        Else
            infUndock = vbCr & " Отвязать канал индикации " & channelCurrent.channelNum & _
                        " от Зоны " & Mid(Trim(infZone), 2) & " Прибора " & Mid(Trim(infPanel), 2) & " ?"

            ' The same confirmation as the first branch, shown when the bound zone or device
            ' differs from the current selection.
            If MsgBox(infUndock, MsgBoxStyle.YesNo) = vbNo Then
                Exit Sub
            End If
            UnlinkDevZoneToChanInd(configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, _
                                   configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)

            'Сброс состояния канала индикации
            arrChannelIndication(channelCurrent.channelNum - 1) = False
            ' The zone link is reset only when the channel's panel is the selected device. The
            ' index comes from infZone, not channelCurrent.numZone.
            If "D" & nameHW = infPanel Then zoneLinkChnInd(CType(Mid(Trim(infZone), 2), Integer)) = -1
        End If
        'Пока обваливаем цвет, после условия - в зависимости от зоны
        channelCurrent.channelObj.BackColor = SetColorChInd(channelCurrent.channelObj, channelCurrent.channelNum)
    End Sub
    ''' <summary>
    ''' Enables all three items first, then disables them by the state of the right-clicked channel,
    ''' read from its button color.
    ''' </summary>
    Private Sub ContextMenuStripChanelIndic_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStripChanelIndic.Opening
        Me.ToolStripMenuItemUndock.Enabled = True
        Me.ToolStripMenuItemFix.Enabled = True
        Me.ToolStripMenuItemUndockAllZones.Enabled = True

        ' A gray, dark gray or transparent button disables Undock.
        If CType(channelCurrent.channelObj.BackColor, Color) = System.Drawing.Color.Gray _
                Or CType(channelCurrent.channelObj.BackColor, Color) = System.Drawing.Color.DarkGray _
                Or CType(channelCurrent.channelObj.BackColor, Color) = System.Drawing.Color.Transparent Then

            Me.ToolStripMenuItemUndock.Enabled = False
        End If

        ' A Peru or SaddleBrown button disables Fix.
        If CType(channelCurrent.channelObj.BackColor, Color) = System.Drawing.Color.Peru _
                Or CType(channelCurrent.channelObj.BackColor, Color) = System.Drawing.Color.SaddleBrown Then

            Me.ToolStripMenuItemFix.Enabled = False
        End If

        ' This check runs last, so it alone decides Fix's final state: enabled when
        ' numZoneSelectLast shows text, disabled when it is empty.
        If Me.numZoneSelectLast.Text = "" Then
            Me.ToolStripMenuItemFix.Enabled = False
        Else
            Me.ToolStripMenuItemFix.Enabled = True
        End If

    End Sub

    Private Sub ToolStripMenuItemUndockAllZones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemUndockAllZones.Click
        ' Both "unpin all zones" menu items run the same routine.
        BtnUnpinAllZones_()
    End Sub

    Private Sub ОткрепитьВсеЗоныПрибораToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОткрепитьВсеЗоныПрибораToolStripMenuItem.Click
        BtnUnpinAllZones_()
    End Sub

    Private Sub ToolStripMenuItemDelKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemDelKey.Click
        ' Removes the key, then empties the key-page fields.
        BtnDelKey_Body()
        ClearTabKeys() 'очищаем окошечки на странице при нажатии на кнопку
    End Sub

    Private Sub ДобавитьКлючToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ДобавитьКлючToolStripMenuItem.Click
        ' Adding a key is done by BtnAddKeyBody.
        BtnAddKeyBody()
    End Sub
#Region "Передача атрибутов тревожной группы в контейнер"

    '----------------------------Прорисовка группы------------------------------------------
    Private Sub LoadGroupAlertToScreen(ByVal connectDevice As String, ByVal numGrp As Integer)

        Dim numDev As String = ""           ' служит для спецификации - какой панели адресуется команда
        Dim strType As String = ""

        ' Adds connectDevice to the list box for group numGrp, 0 to 7. Any other value adds
        ' nothing.
        Select Case numGrp
            Case 0
                Me.lboxGroupsAlerts0.Items.Add(connectDevice)
            Case 1
                Me.lboxGroupsAlerts1.Items.Add(connectDevice)
            Case 2
                Me.lboxGroupsAlerts2.Items.Add(connectDevice)
            Case 3
                Me.lboxGroupsAlerts3.Items.Add(connectDevice)
            Case 4
                Me.lboxGroupsAlerts4.Items.Add(connectDevice)
            Case 5
                Me.lboxGroupsAlerts5.Items.Add(connectDevice)
            Case 6
                Me.lboxGroupsAlerts6.Items.Add(connectDevice)
            Case 7
                Me.lboxGroupsAlerts7.Items.Add(connectDevice)
        End Select
    End Sub


    ''' <summary>
    ''' The group number is stored even when nothing is selected, so it always names the box last
    ''' pressed. DoDragDrop returns only when the drag ends.
    ''' </summary>
    Private Sub LboxGroupsAlerts0_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts0.MouseDown
        numGroupAlertsSource = 0
        If (Me.lboxGroupsAlerts0.SelectedItem IsNot Nothing) Then

            Me.lboxGroupsAlerts0.DoDragDrop(Me.lboxGroupsAlerts0.SelectedItem, DragDropEffects.Copy)

        End If
    End Sub

    ''' <summary>
    ''' Same as group 0, for group 1.
    ''' </summary>
    Private Sub LboxGroupsAlerts1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts1.MouseDown
        numGroupAlertsSource = 1
        If (Me.lboxGroupsAlerts1.SelectedItem IsNot Nothing) Then

            Me.lboxGroupsAlerts1.DoDragDrop(Me.lboxGroupsAlerts1.SelectedItem, DragDropEffects.Copy)

        End If
    End Sub

    ''' <summary>
    ''' Same as group 0, for group 2.
    ''' </summary>
    Private Sub LboxGroupsAlerts2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts2.MouseDown
        numGroupAlertsSource = 2
        If (Me.lboxGroupsAlerts2.SelectedItem IsNot Nothing) Then

            Me.lboxGroupsAlerts2.DoDragDrop(Me.lboxGroupsAlerts2.SelectedItem, DragDropEffects.Copy)

        End If
    End Sub

    ''' <summary>
    ''' Same as group 0, for group 3.
    ''' </summary>
    Private Sub LboxGroupsAlerts3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts3.MouseDown
        numGroupAlertsSource = 3
        If (Me.lboxGroupsAlerts3.SelectedItem IsNot Nothing) Then

            Me.lboxGroupsAlerts3.DoDragDrop(Me.lboxGroupsAlerts3.SelectedItem, DragDropEffects.Copy)

        End If
    End Sub

    ''' <summary>
    ''' Same as group 0, for group 4.
    ''' </summary>
    Private Sub LboxGroupsAlerts4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts4.MouseDown
        numGroupAlertsSource = 4
        If (Me.lboxGroupsAlerts4.SelectedItem IsNot Nothing) Then

            Me.lboxGroupsAlerts4.DoDragDrop(Me.lboxGroupsAlerts4.SelectedItem, DragDropEffects.Copy)

        End If
    End Sub

    ''' <summary>
    ''' Same as group 0, for group 5.
    ''' </summary>
    Private Sub LboxGroupsAlerts5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts5.MouseDown
        numGroupAlertsSource = 5
        If (Me.lboxGroupsAlerts5.SelectedItem IsNot Nothing) Then

            Me.lboxGroupsAlerts5.DoDragDrop(Me.lboxGroupsAlerts5.SelectedItem, DragDropEffects.Copy)

        End If
    End Sub

    ''' <summary>
    ''' Same as group 0, for group 6.
    ''' </summary>
    Private Sub LboxGroupsAlerts6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts6.MouseDown
        numGroupAlertsSource = 6
        If (Me.lboxGroupsAlerts6.SelectedItem IsNot Nothing) Then

            Me.lboxGroupsAlerts6.DoDragDrop(Me.lboxGroupsAlerts6.SelectedItem, DragDropEffects.Copy)

        End If
    End Sub

    ''' <summary>
    ''' Same as group 0, for group 7.
    ''' </summary>
    Private Sub LboxGroupsAlerts7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts7.MouseDown
        numGroupAlertsSource = 7
        If (Me.lboxGroupsAlerts7.SelectedItem IsNot Nothing) Then

            Me.lboxGroupsAlerts7.DoDragDrop(Me.lboxGroupsAlerts7.SelectedItem, DragDropEffects.Copy)

        End If
    End Sub

    Private Sub lboxGroupsAlerts0_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts0.DragEnter
        ' Accepts any dragged data as a copy, without checking its format. The same holds for
        ' every group box below.
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts1.DragEnter
        ' Group 1 target, same rule as group 0.
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts2_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts2.DragEnter
        ' Group 2 target, same rule.
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts3_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts3.DragEnter
        ' Group 3 target, same rule.
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts4_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts4.DragEnter
        ' Group 4 target, same rule.
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts5_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts5.DragEnter
        ' Group 5 target, same rule.
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts6_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts6.DragEnter
        ' Group 6 target, same rule.
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts7_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts7.DragEnter
        ' Group 7 target, same rule.
        e.Effect = DragDropEffects.Copy
    End Sub

#End Region

End Class
