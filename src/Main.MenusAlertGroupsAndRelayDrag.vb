' Holds the main form's handlers for the indication-channel context menu, the eight alert-group
' list boxes and the two switching-channel (relay) list boxes, and writes the user's choices into
' the shared configDateDevice structure. Right-clicking a channel button first records it in
' channelCurrent, and the menu-opening and unpin handlers then read that record. Drag and drop
' between list boxes works in two steps: the MouseDown handler stores which list the item came
' from (numGroupAlertsSource or numAttribtChanComm), and the shared DragDrop handler uses that to
' remove the item from the source, add it to the target and update the configuration.
Imports System.IO.Ports
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the three RS485 highway controls into sectionHighwayRS485 as numbers: one line gives
    ''' numHighway 1 and otherwise 2, the crypt box gives encryption 1/0, and the 50 ms option gives
    ''' maxLenTrans 1/0. Only the in-memory structure changes here.
    ''' </summary>
    Private Sub BtnWriteNLineCryptWait_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If rbNlineIs1.Checked Then
            configDateDevice.sectionHighwayRS485.numHighway = 1
        Else
            configDateDevice.sectionHighwayRS485.numHighway = 2
        End If

        If cbIsCrypt.Checked Then
            configDateDevice.sectionHighwayRS485.encryption = 1
        Else
            configDateDevice.sectionHighwayRS485.encryption = 0
        End If

        If rbWait50ms.Checked Then
            configDateDevice.sectionHighwayRS485.maxLenTrans = 1
        Else
            configDateDevice.sectionHighwayRS485.maxLenTrans = 0
        End If

    End Sub

    Private Sub SetWindConf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' ShowDialog blocks until the settings window closes, so DialogResult is read only after
        ' the user has finished with it.
        childSetting.ShowDialog(Me)
        If childSetting.DialogResult = Windows.Forms.DialogResult.OK Then

        End If

    End Sub

    ''' <summary>
    ''' Right-click on any of the listed channel buttons records that button as the current channel
    ''' before its context menu opens. ContextMenuStripChanelIndic_Opening and btnUnpin_body both
    ''' read channelCurrent, so this handler must run first. Other mouse buttons change nothing.
    ''' </summary>
    Private Sub CI_1_50_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CI6.MouseDown, CI7.MouseDown, CI8.MouseDown, CI9.MouseDown, CI10.MouseDown, CI11.MouseDown, CI12.MouseDown, CI13.MouseDown, CI14.MouseDown, CI15.MouseDown, CI16.MouseDown, CI17.MouseDown, CI18.MouseDown, CI19.MouseDown, CI20.MouseDown, CI21.MouseDown, CI22.MouseDown, CI23.MouseDown, CI24.MouseDown, CI25.MouseDown, CI26.MouseDown, CI27.MouseDown, CI28.MouseDown, CI29.MouseDown, CI30.MouseDown, CI31.MouseDown, CI32.MouseDown, CI33.MouseDown, CI34.MouseDown, CI35.MouseDown, CI36.MouseDown, CI37.MouseDown, CI38.MouseDown, CI39.MouseDown, CI40.MouseDown, CI41.MouseDown, CI42.MouseDown, CI43.MouseDown, CI105.MouseDown, CI106.MouseDown, CI107.MouseDown, CI108.MouseDown, CI109.MouseDown, CI110.MouseDown, CI111.MouseDown, CI112.MouseDown, CI113.MouseDown, CI114.MouseDown, CI115.MouseDown, CI116.MouseDown, CI117.MouseDown, CI118.MouseDown, CI119.MouseDown, CI120.MouseDown, CI121.MouseDown, CI122.MouseDown, CI123.MouseDown, CI124.MouseDown, CI125.MouseDown, CI126.MouseDown, CI127.MouseDown, CI128.MouseDown, CI129.MouseDown, CI130.MouseDown, CI131.MouseDown, CI132.MouseDown, CI133.MouseDown, CI134.MouseDown, CI135.MouseDown, CI136.MouseDown, CI137.MouseDown, CI138.MouseDown, CI139.MouseDown, CI140.MouseDown, CI141.MouseDown, CI142.MouseDown
        If e.Button = MouseButtons.Right Then
            ' A button with text carries its channel number in that text, which becomes channelNum
            ' through implicit conversion, e.g. text "12" gives 12.
            If CType(sender, System.Windows.Forms.Button).Text <> "" Then
                channelCurrent.channelNum = CType(sender, System.Windows.Forms.Button).Text
                channelCurrent.channelObj = CType(sender, System.Windows.Forms.Button)
            Else
                ' An empty button marks the channel as -1 and leaves channelObj pointing at the
                ' previously clicked button.
                channelCurrent.channelNum = -1
            End If
        End If

    End Sub


    Private Sub ToolStripMenuItemDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BtnDelObj_Body()
    End Sub

    Private Sub ToolStripMenuItemFix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BtnConnect_Body()
    End Sub

    Private Sub FixChanIndWithKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BtnLinkKeyGraf_Body()
    End Sub

    Private Sub UndockChanIndWithKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BtnUnlinkKeyGraf_Body()
    End Sub

    Private Sub ShowAllKeysChnInd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        statusBarMy_1.Text = "Выбран пункт меню 'Показать все ключи Канала Индикации'"
        listKeyOfChnInd.Visible = True

    End Sub


    Private Sub DelAllKeysChnInd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Builds the confirmation text from every entry in the key list, each followed by "; ",
        ' e.g. two keys give "k1; k2; ".
        Dim idKeysString As String = ""
        For cntInd As Integer = 0 To listKeyOfChnInd.Items.Count - 1
            idKeysString = idKeysString & listKeyOfChnInd.Items(cntInd) & "; "
        Next
        ' Chr(13) puts the key list on its own line in the message box; answering No leaves all
        ' links in place.
        If MsgBox("Отвязать все ключи канала индикации? " & Chr(13) & "Ключи (номер, ИД): " & idKeysString, MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Sub

        ' Works on lastNumChnIndClickMouse, the channel last clicked, not on channelCurrent from
        ' the right-click.
        UnlinkAllKeyOfChInd(lastNumChnIndClickMouse) 'связки в структуре открепяем
        statusBarMy_1.Text = "Выбран пункт меню 'Удалить все ключи канала индикации'"

    End Sub


    Private Sub Button251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DeselectAllZone()
    End Sub

    '*****ОТКРЕПИТЬ
    Private Sub ToolStripMenuItemUndock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' After unpinning, these calls run in order to refresh the device list view, check the
        ' configuration state, redisplay all parameters and redisplay the key links, so the screen
        ' matches the changed structure.
        btnUnpin_body()
        ShowChangeListDevices_SelectedIndexChanged_Body()
        CheckReadingConfWitoutReafConf()
        ShowAllParmsConf()
        ShowKeyLinkChnInd()

    End Sub

    ''' <summary>
    ''' Unpins the current indication channel (channelCurrent) from its device zone after a
    ''' confirmation. A device must be selected in listAdrTypDevMask first, because its name is
    ''' compared with the channel's bound device to decide whether the zone on screen must also be
    ''' repainted.
    ''' </summary>
    Private Sub btnUnpin_body()

        Dim subTextZone As String = "" 'Если = 0 то канал свободен, = номерзоны то привязан
        Dim numZone As Integer = 0 'если больше 0 то канал привязан
        Dim msgTextInfo As String = "" 'подробности привязки или отвязки в строку
        Dim textAdrDev As String = "" 'адрес прибора в строку
        Dim rezFunction As Integer
        Dim selectedNameDev As String = "" 'Текущее имя прибора

        ' Stops with a message when the list is empty or nothing is selected (SelectedIndex -1).
        If listAdrTypDevMask.Items.Count > 0 And listAdrTypDevMask.SelectedIndex > -1 Then
            selectedNameDev = listAdrTypDevMask.Items(listAdrTypDevMask.SelectedIndex).ToString
        Else
            MsgBox(" Приборы отсутствуют или не выбран прибор! Сперва введите и/или выберите приборы в систему. Смотри руководство.")
            Exit Sub
        End If

        ' IsChanelBusy fills textAdrDev and subTextZone for a bound channel; its result is read as
        ' below zero for an error (silent exit), zero for a free channel, and above zero for a
        ' bound one.
        rezFunction = IsChanelBusy(channelCurrent.channelNum, textAdrDev, subTextZone)
        If rezFunction < 0 Then
            Exit Sub
        ElseIf rezFunction = 0 Then
            MsgBox("Внимание! Канали Индикации свободен, в состоянии откреплен. Операция открепления не имеет смысла")
            Exit Sub
        Else
            numZone = channelCurrent.numZone
            ' Only the first two characters of the trimmed device name are kept, so a name
            ' beginning "05" becomes "05" and is compared with textAdrDev as "D05".
            selectedNameDev = Mid(Trim(selectedNameDev), 1, 2)
            ' subTextZone has a one-character prefix before the zone number, which Mid(..., 2)
            ' drops. The zone on screen is repainted only when both that number equals
            ' channelCurrent.numZone and the device matches the selected one.
            If CInt(Mid(Trim(subTextZone), 2)) = numZone And "D" & selectedNameDev = textAdrDev Then
                msgTextInfo = vbCr & " Отвязать канал индикации " & channelCurrent.channelNum & " от Зоны " & Mid(Trim(subTextZone), 2) & " Прибора " & Mid(Trim(textAdrDev), 2) & " ?"
                If MsgBox(msgTextInfo, MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                    Exit Sub
                Else
                    ' The channel's sectionChInd entry is zero-based, hence channelNum - 1, e.g.
                    ' channel 1 is element 0.
                    UnlinkDevZoneToChanInd(configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)

                End If

                ' Clears the channel's busy flag and marks the zone as linked to no channel (-1),
                ' then resets the zone's tooltip and colour to the free state.
                arrChannelIndication(channelCurrent.channelNum - 1) = False
                zoneLinkChnInd(channelCurrent.numZone) = -1
                SetToolTipZoneFree(CInt(Mid(Trim(subTextZone), 2)))
                SetNewBackColorZone(CInt(Mid(Trim(subTextZone), 2)), colorZoneFree, True)

            Else
                ' Channel bound to another zone or device: the same question and unlink run, but
                ' no zone on screen is repainted, since the shown zone is not the one affected.
                msgTextInfo = vbCr & " Отвязать канал индикации " & channelCurrent.channelNum & " от Зоны " & Mid(Trim(subTextZone), 2) & " Прибора " & Mid(Trim(textAdrDev), 2) & " ?"
                If MsgBox(msgTextInfo, MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                    Exit Sub
                Else
                    UnlinkDevZoneToChanInd(configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrDev, configDateDevice.sectionChInd(channelCurrent.channelNum - 1).adrZone)
                End If
                arrChannelIndication(channelCurrent.channelNum - 1) = False
                zoneLinkChnInd(channelCurrent.numZone) = -1
            End If
            ' Recolours the channel button from its new state in both branches, which later drives
            ' which menu items ContextMenuStripChanelIndic_Opening enables.
            channelCurrent.channelObj.BackColor = SetColorChInd(channelCurrent.channelObj, channelCurrent.channelNum)
        End If

    End Sub

    ''' <summary>
    ''' Decides which items of the channel context menu are available from the background colour of
    ''' the right-clicked channel button. All three items are enabled first, so any state left over
    ''' from the previous opening is cleared.
    ''' </summary>
    Private Sub ContextMenuStripChanelIndic_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

        ToolStripMenuItemUndock.Enabled = True
        ToolStripMenuItemFix.Enabled = True
        ToolStripMenuItemUndockAllZones.Enabled = True

        ' Gray, DarkGray and Transparent buttons have Unpin disabled.
        If channelCurrent.channelObj.BackColor = Color.Gray Or channelCurrent.channelObj.BackColor = Color.DarkGray Or channelCurrent.channelObj.BackColor = Color.Transparent Then
            ToolStripMenuItemUndock.Enabled = False
        End If

        ' Fix is disabled for Peru and SaddleBrown buttons here, then set again by the zone check
        ' below, so the last assignment to Fix comes from whether numZoneSelectLast holds a zone.
        If channelCurrent.channelObj.BackColor = Color.Peru Or channelCurrent.channelObj.BackColor = Color.SaddleBrown Then
            ToolStripMenuItemFix.Enabled = False
        End If
        If numZoneSelectLast.Text = "" Then
            ToolStripMenuItemFix.Enabled = False
        Else
            ToolStripMenuItemFix.Enabled = True
        End If
    End Sub

    Private Sub ToolStripMenuItemUndockAllZones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both this item and the Russian-named item below call the same routine for unpinning all
        ' zones of a device.
        BtnUnpinAllZones_()
    End Sub

    Private Sub ОткрепитьВсеЗоныПрибораToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BtnUnpinAllZones_()
    End Sub

    Private Sub ToolStripMenuItemDelKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The key tab is cleared after the delete so no fields from the deleted key stay on
        ' screen.
        BtnDelKey_Body()
        ClearTabKeys()

    End Sub

    Private Sub ДобавитьКлючToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BtnAddKeyBody()
    End Sub

    ''' <summary>
    ''' Adds connectDevice to the alert-group list chosen by numGrp, 0 to 7; any other number adds
    ''' it nowhere.
    ''' </summary>
    Private Sub LoadGroupAlertToScreen(ByVal connectDevice As String, ByVal numGrp As Integer)

        Dim sourceNumDev As String = ""
        Dim sourceGrupAllert As String = ""

        Select Case numGrp
            Case 0
                lboxGroupsAlerts0.Items.Add(connectDevice)
            Case 1
                lboxGroupsAlerts1.Items.Add(connectDevice)
            Case 2
                lboxGroupsAlerts2.Items.Add(connectDevice)
            Case 3
                lboxGroupsAlerts3.Items.Add(connectDevice)
            Case 4
                lboxGroupsAlerts4.Items.Add(connectDevice)
            Case 5
                lboxGroupsAlerts5.Items.Add(connectDevice)
            Case 6
                lboxGroupsAlerts6.Items.Add(connectDevice)
            Case 7
                lboxGroupsAlerts7.Items.Add(connectDevice)

        End Select


    End Sub


    ''' <summary>
    ''' Each of the eight MouseDown handlers stores its group number in numGroupAlertsSource before
    ''' starting the drag, because the shared DragDrop handler reads it to know which list to remove
    ''' the item from. The number is stored even when nothing is selected and no drag starts.
    ''' </summary>
    Private Sub LboxGroupsAlerts0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts0.MouseDown
        numGroupAlertsSource = 0
        If Not lboxGroupsAlerts0.SelectedItem Is Nothing Then
            ' DoDragDrop does not return until the drop finishes or is cancelled, so the DragDrop
            ' handler runs inside this call.
            lboxGroupsAlerts0.DoDragDrop(lboxGroupsAlerts0.SelectedItem, DragDropEffects.Copy)
        End If
    End Sub

    Private Sub LboxGroupsAlerts1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts1.MouseDown
        numGroupAlertsSource = 1
        If Not lboxGroupsAlerts1.SelectedItem Is Nothing Then
            lboxGroupsAlerts1.DoDragDrop(lboxGroupsAlerts1.SelectedItem, DragDropEffects.Copy)
        End If
    End Sub

    Private Sub LboxGroupsAlerts2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts2.MouseDown
        numGroupAlertsSource = 2
        If Not lboxGroupsAlerts2.SelectedItem Is Nothing Then
            lboxGroupsAlerts2.DoDragDrop(lboxGroupsAlerts2.SelectedItem, DragDropEffects.Copy)
        End If
    End Sub

    Private Sub LboxGroupsAlerts3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts3.MouseDown
        numGroupAlertsSource = 3
        If Not lboxGroupsAlerts3.SelectedItem Is Nothing Then
            lboxGroupsAlerts3.DoDragDrop(lboxGroupsAlerts3.SelectedItem, DragDropEffects.Copy)
        End If
    End Sub

    Private Sub LboxGroupsAlerts4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts4.MouseDown
        numGroupAlertsSource = 4
        If Not lboxGroupsAlerts4.SelectedItem Is Nothing Then
            lboxGroupsAlerts4.DoDragDrop(lboxGroupsAlerts4.SelectedItem, DragDropEffects.Copy)
        End If
    End Sub

    Private Sub LboxGroupsAlerts5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts5.MouseDown
        numGroupAlertsSource = 5
        If Not lboxGroupsAlerts5.SelectedItem Is Nothing Then
            lboxGroupsAlerts5.DoDragDrop(lboxGroupsAlerts5.SelectedItem, DragDropEffects.Copy)
        End If
    End Sub

    Private Sub LboxGroupsAlerts6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts6.MouseDown
        numGroupAlertsSource = 6
        If Not lboxGroupsAlerts6.SelectedItem Is Nothing Then
            lboxGroupsAlerts6.DoDragDrop(lboxGroupsAlerts6.SelectedItem, DragDropEffects.Copy)
        End If
    End Sub

    Private Sub LboxGroupsAlerts7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxGroupsAlerts7.MouseDown
        numGroupAlertsSource = 7
        If Not lboxGroupsAlerts7.SelectedItem Is Nothing Then
            lboxGroupsAlerts7.DoDragDrop(lboxGroupsAlerts7.SelectedItem, DragDropEffects.Copy)
        End If
    End Sub

    ''' <summary>
    ''' Each group list accepts any dragged data as a copy; without setting Effect the DragDrop
    ''' event would not fire.
    ''' </summary>
    Private Sub lboxGroupsAlerts0_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts0.DragEnter
        e.Effect = System.Windows.Forms.DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts1.DragEnter
        e.Effect = System.Windows.Forms.DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts2.DragEnter
        e.Effect = System.Windows.Forms.DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts3_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts3.DragEnter
        e.Effect = System.Windows.Forms.DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts4_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts4.DragEnter
        e.Effect = System.Windows.Forms.DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts5_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts5.DragEnter
        e.Effect = System.Windows.Forms.DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts6_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts6.DragEnter
        e.Effect = System.Windows.Forms.DragDropEffects.Copy
    End Sub

    Private Sub lboxGroupsAlerts7_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts7.DragEnter
        e.Effect = System.Windows.Forms.DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' Moves the dragged device line from the source group list to the target one and records the
    ''' target group in that device's configuration. Dropping onto the source list removes the item
    ''' and adds it again, so it moves to the end.
    ''' </summary>
    Private Sub lboxGroupsAlerts1_2_3_4_5_6_7_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts0.DragDrop, lboxGroupsAlerts1.DragDrop, lboxGroupsAlerts2.DragDrop, lboxGroupsAlerts3.DragDrop, lboxGroupsAlerts4.DragDrop, lboxGroupsAlerts5.DragDrop, lboxGroupsAlerts6.DragDrop, lboxGroupsAlerts7.DragDrop

        ' The source list comes from numGroupAlertsSource, set by the MouseDown handler of the
        ' list where the drag began.
        Select Case numGroupAlertsSource
            Case 0
                lboxGroupsAlerts0.Items.Remove(e.Data.GetData("System.String"))
            Case 1
                lboxGroupsAlerts1.Items.Remove(e.Data.GetData("System.String"))
            Case 2
                lboxGroupsAlerts2.Items.Remove(e.Data.GetData("System.String"))
            Case 3
                lboxGroupsAlerts3.Items.Remove(e.Data.GetData("System.String"))
            Case 4
                lboxGroupsAlerts4.Items.Remove(e.Data.GetData("System.String"))
            Case 5
                lboxGroupsAlerts5.Items.Remove(e.Data.GetData("System.String"))
            Case 6
                lboxGroupsAlerts6.Items.Remove(e.Data.GetData("System.String"))
            Case 7
                lboxGroupsAlerts7.Items.Remove(e.Data.GetData("System.String"))
        End Select

        ' The target list is found by the control's name, so the names must match these strings
        ' exactly.
        Select Case sender.name
            Case "lboxGroupsAlerts0"
                lboxGroupsAlerts0.Items.Add(e.Data.GetData("System.String"))
            Case "lboxGroupsAlerts1"
                lboxGroupsAlerts1.Items.Add(e.Data.GetData("System.String"))
            Case "lboxGroupsAlerts2"
                lboxGroupsAlerts2.Items.Add(e.Data.GetData("System.String"))
            Case "lboxGroupsAlerts3"
                lboxGroupsAlerts3.Items.Add(e.Data.GetData("System.String"))
            Case "lboxGroupsAlerts4"
                lboxGroupsAlerts4.Items.Add(e.Data.GetData("System.String"))
            Case "lboxGroupsAlerts5"
                lboxGroupsAlerts5.Items.Add(e.Data.GetData("System.String"))
            Case "lboxGroupsAlerts6"
                lboxGroupsAlerts6.Items.Add(e.Data.GetData("System.String"))
            Case "lboxGroupsAlerts7"
                lboxGroupsAlerts7.Items.Add(e.Data.GetData("System.String"))
        End Select

        Dim sourceNumDev As String = e.Data.GetData("System.String")
        Dim numDev As Integer = 0
        ' The target group number is the last character of the target list's name, e.g.
        ' lboxGroupsAlerts5 gives 5; this works only while the group number has a single digit.
        Dim lenList As Integer = CInt(Mid(sender.name, sender.name.length))
        If sourceNumDev.Length() > 0 Then
            ' The device number is the text before the first comma, e.g. "3,xx" gives 3, which
            ' selects the zero-based device entry 2. A comma in the first position or no comma
            ' leaves numDev at 0, and a failed conversion is ignored the same way.
            Dim CI4 As Integer = InStr(sourceNumDev, ",")
            If CI4 > 1 Then
                Try
                    numDev = CInt(Mid(sourceNumDev, 1, CI4 - 1))
                Catch ex As Exception
                End Try
            End If
            configDateDevice.sectionConctDevice(numDev - 1).groupNumNotific = lenList
        End If


    End Sub

    ''' <summary>
    ''' Starts dragging a free switching channel and marks the source as 1 (free list) for the
    ''' DragDrop handler.
    ''' </summary>
    Private Sub listboxFreeCC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxFreeCC.MouseDown
        Dim selIndexLast As Integer = listboxFreeCC.SelectedIndex
        numAttribtChanComm = 1
        If Not listboxFreeCC.SelectedItem Is Nothing Then
            ' After the drop the dragged item may be gone, so the old selection index is restored.
            ' If the last item was removed, the index now equals Count and the previous item is
            ' selected, e.g. 5 items with index 4 dragged out leaves 4 items and selects index 3.
            listboxFreeCC.DoDragDrop(listboxFreeCC.SelectedItem, DragDropEffects.Copy)
            If listboxFreeCC.Items.Count = 0 Then Exit Sub
            If selIndexLast = listboxFreeCC.Items.Count Then
                If selIndexLast >= 0 Then listboxFreeCC.SetSelected(selIndexLast - 1, True)
            ElseIf selIndexLast >= 0 Then
                listboxFreeCC.SetSelected(selIndexLast, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as the free-list handler but marks the source as 2 (fixed list); here the selection is
    ''' restored even when nothing was selected to drag, and returns early on an empty list.
    ''' </summary>
    Private Sub listboxFixedCC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxFixedCC.MouseDown
        Dim selIndexLast As Integer = listboxFixedCC.SelectedIndex
        numAttribtChanComm = 2
        If Not listboxFixedCC.SelectedItem Is Nothing Then
            listboxFixedCC.DoDragDrop(listboxFixedCC.SelectedItem, DragDropEffects.Copy)
        End If

        If listboxFixedCC.Items.Count = 0 Then Exit Sub
        If selIndexLast = listboxFixedCC.Items.Count Then
            listboxFixedCC.SetSelected(selIndexLast - 1, True)
        ElseIf selIndexLast >= 0 Then
            listboxFixedCC.SetSelected(selIndexLast, True)
        End If
    End Sub

    ''' <summary>
    ''' Both switching-channel lists accept any dragged data as a copy so that their DragDrop event
    ''' fires.
    ''' </summary>
    Private Sub listboxFreeCC_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles listboxFreeCC.DragEnter
        e.Effect = System.Windows.Forms.DragDropEffects.Copy
    End Sub

    Private Sub listboxFixedCC_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles listboxFixedCC.DragEnter
        e.Effect = System.Windows.Forms.DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' Splits a list entry of the form "block,channel" into two numbers, e.g. "2,7" gives
    ''' numBlockRele 2 and numChCommutRele 7. Both outputs are reset to 0 first, so text with no
    ''' comma returns 0 and 0.
    ''' </summary>
    Private Sub getNumModulRele_NumReleOfListKK(ByVal currentChComm As String, ByRef numBlockRele As Integer, ByRef numChCommutRele As Integer)

        Dim CI4 As Integer = InStr(currentChComm, ",")
        numBlockRele = 0
        numChCommutRele = 0

        If CI4 > 0 Then
            numBlockRele = CInt(Mid(currentChComm, 1, CI4 - 1))
            numChCommutRele = CInt(Mid(currentChComm, CI4 + 1))
        End If

    End Sub

    ''' <summary>
    ''' Moves a switching channel between the free and fixed lists and passes the change to
    ''' setNewVal_arrRelayModul_SwitchChans. A drop onto the list the drag came from does nothing.
    ''' </summary>
    Private Sub listboxFreelbCC_AnchoredCCDragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles listboxFreeCC.DragDrop, listboxFixedCC.DragDrop

        Dim selectItem As Boolean
        Dim numReleInter As Integer = 0
        Dim maskaRele As String 'маска реле из листбокса
        Dim numBlockList As Integer = 0 'номер блока бинарного выхода на старонице КК
        Dim numChComList As Integer = 0 'номер канала коммутации бинарного выхода на старонице КК

        Dim numBlockRele As Integer = 0 'номер блока бинарного выхода на старонице КК
        Dim numChCommutRele As Integer = 0 'номер канала коммутации бинарного выхода на старонице КК

        'Приконнекчиваем или открепляем - переносим обьекты в другой листбокс
        Dim textDataFromObj As String = e.Data.GetData("System.String")

        'Переносим выбранные реле в разные листбоксы
        If (numAttribtChanComm = 1 And sender.name = "listboxFreeCC") Or (numAttribtChanComm = 2 And sender.name = "listboxFixedCC") Then Exit Sub

        ' The source list comes from numAttribtChanComm, set in the MouseDown handler where the
        ' drag began: 1 for free, 2 for fixed.
        Select Case numAttribtChanComm
            Case 1
                listboxFreeCC.Items.Remove(e.Data.GetData("System.String"))
            Case 2
                listboxFixedCC.Items.Remove(e.Data.GetData("System.String"))
        End Select

        Select Case sender.name
            Case "listboxFreeCC"
                listboxFreeCC.Items.Add(e.Data.GetData("System.String"))
            Case "listboxFixedCC"
                ' A newly fixed channel becomes the selected item, and the type list is enabled so
                ' a type can be set for it at once.
                listboxFixedCC.Items.Add(e.Data.GetData("System.String"))
                listboxFixedCC.SetSelected(listboxFixedCC.Items.Count - 1, True)
                listboxTypeCC.Enabled = True
        End Select

        ' The outputs are reset and the mask set to emptyMaska before the call, so no values
        ' remain from earlier moves.
        numReleInter = 0
        numBlockList = 0
        numChComList = 0
        maskaRele = emptyMaska
        selectItem = True
        ' selectItem is False when the channel came from the free list and True when it came from
        ' the fixed list.
        If numAttribtChanComm = 1 Then selectItem = False Else selectItem = True
        setNewVal_arrRelayModul_SwitchChans(textDataFromObj, numReleInter, numBlockList, numChComList, maskaRele, selectItem)

        ' Once no fixed channels remain, the channel details tab is cleared so it shows no stale
        ' data.
        If listboxFixedCC.Items.Count <= 0 Then ClearTabChnComms()

    End Sub

    ''' <summary>
    ''' numSelectIndx is kept equal to the free list's selection on click, mouse enter, mouse up and
    ''' selection change, so it is current even when selection changes without a click.
    ''' </summary>
    Private Sub listboxFreeCC_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxFreeCC.MouseClick
        numSelectIndx = listboxFreeCC.SelectedIndex

    End Sub

    Private Sub listboxFreeCC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles listboxFreeCC.MouseEnter
        numSelectIndx = listboxFreeCC.SelectedIndex

    End Sub

    Private Sub listboxFreeCC_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxFreeCC.MouseUp
        numSelectIndx = listboxFreeCC.SelectedIndex

    End Sub

    Private Sub listboxFreeCC_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listboxFreeCC.SelectedIndexChanged
        numSelectIndx = listboxFreeCC.SelectedIndex

    End Sub


End Class
