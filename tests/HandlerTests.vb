Imports Xunit
Imports conf_Mitavik_KP

' Работы формы, запущенные через их элементы управления.
Public Class HandlerTests
    ''' <summary>
    ''' Scans every entry and selects each one whose text starts with adr, so the last match wins.
    ''' With no match the previous selection stays, and the method returns whatever SelectedIndex is
    ''' then, -1 if nothing was ever selected. The match is by prefix only, so "2" would also hit
    ''' "20" or "21". The tests below rely on the form reacting to this selection change.
    ''' </summary>
    Private Shared Function SelectDevice(ByVal form As Main_Form, ByVal adr As String) As Integer
        For i As Integer = 0 To form.listAdrTypDevMask.Items.Count - 1
            If form.listAdrTypDevMask.Items(i).ToString.StartsWith(adr) Then form.listAdrTypDevMask.SelectedIndex = i
        Next
        Return form.listAdrTypDevMask.SelectedIndex
    End Function

    ''' <summary>
    ''' The first device's zone links and visible zone labels must be replaced when another device
    ''' is chosen. So zones 4 and 51, shown for device 20, are expected hidden once device 12 is
    ''' selected.
    ''' </summary>
    <Fact>
    Public Sub DeviceChosen_ShowsItsZonesAndTheirChannels()
        Using form = LoadedForm()
            SelectDevice(form, "20")
            Assert.StartsWith("20, ", form.labAddrDevice.Text)
            Assert.True(form.ToolStripMenuItemDel.Enabled)
            ' FieldOf returns Object, and this assignment narrows it to Integer() implicitly. The
            ' array is the form's own field, so the assertions read the form's live state.
            Dim zoneLink As Integer() = FieldOf(form, "zoneLinkChnInd")
            Assert.Equal(3, zoneLink(1))
            Assert.Equal(4, zoneLink(2))
            Assert.True(form.zn0Vc2015_.Visible AndAlso form.zn51Vc2015_.Visible)
            SelectDevice(form, "12")
            Assert.True(form.zn3Vc2015_.Visible)
            Assert.False(form.zn4Vc2015_.Visible OrElse form.zn51Vc2015_.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ChannelClicked_BecomesCurrentAndShowsItsDeviceAndZone()
        Using form = LoadedForm()
            ' Raise calls the protected OnClick, so Click fires and the form's handlers run as
            ' they would for a real click.
            Raise(form.CI2, "OnClick", EventArgs.Empty)
            ' channelCurrent is module-level state that every test shares. TestHelpers disables
            ' test parallelization, so no other test changes it meanwhile.
            Assert.Equal(2, channelCurrent.channelNum)
            ' The loaded configuration is expected to bind channel 2 to device 12 and zone 4, and
            ' the click must carry both back into the form's controls.
            Assert.StartsWith("12, ", form.listAdrTypDevMask.SelectedItem.ToString)
            Assert.Equal("4", form.curNumZone.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZoneClicked_ShowsItsChannel()
        Using form = LoadedForm()
            SelectDevice(form, "20")
            Raise(form.zn2Vc2015_, "OnClick", EventArgs.Empty)
            Assert.Equal("2", form.curNumZone.Text)
            Assert.True(form.showLinkDevZoneWithChInd.Enabled)
            ' Channel 4 agrees with zoneLinkChnInd(2) = 4, which the device-20 test checks for the
            ' same zone.
            Assert.EndsWith("Канал инд. 4", form.totalForDev.Text)
            Assert.True(form.btnUnpinAllZones.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub KeyChosen_MarksItsChannels()
        Using form = LoadedForm()
            form.listKey.SelectedIndex = 0
            ' The form keeps one flag per indicator channel; after choosing key 0 only the flags
            ' that key covers are expected to be set.
            Dim linked As Boolean() = FieldOf(form, "ISChnIndLinkKeys")
            Assert.True(linked(3))
            Assert.False(linked(4))
        End Using
    End Sub

    <Fact>
    Public Sub OutputUnit_LinkAndUnlinkDevice()
        Using form = LoadedForm()
            ' Choosing the first output unit fills both device lists, with device 01 already on
            ' the linked side.
            form.listAddrPOOFLink.SelectedIndex = 0
            Assert.Contains("01, Основная панель", form.listAddrDevLink.Items.Cast(Of Object).Select(Function(x) x.ToString))
            ' FindString returns the first item beginning with the prefix, or -1 when none does,
            ' and SetSelected(-1) throws. The list allows several selections, so 07 and 08 are
            ' linked in one click.
            form.listAddrDevUnlink.SetSelected(form.listAddrDevUnlink.FindString("07"), True)
            form.listAddrDevUnlink.SetSelected(form.listAddrDevUnlink.FindString("08"), True)
            Raise(form.btnLinkPOO, "OnClick", EventArgs.Empty)
            ' The mask is written into sectionConctDevice(4) right after the click, with no tab
            ' change needed, and is compared as an exact ten-character hex string.
            Assert.Equal("00000000DF", configDateDevice.sectionConctDevice(4).maskForPOO)
            Assert.NotEqual(-1, form.listAddrDevLink.FindString("08"))
            form.listAddrDevLink.SetSelected(form.listAddrDevLink.FindString("01"), True)
            form.listAddrDevLink.SetSelected(form.listAddrDevLink.FindString("07"), True)
            Raise(form.btnUnlinkPOO, "OnClick", EventArgs.Empty)
            ' The second mask is the expected value only if both unlinks, 01 and 07, reached the
            ' configuration.
            Assert.Equal("000000009E", configDateDevice.sectionConctDevice(4).maskForPOO)
        End Using
    End Sub

    <Fact>
    Public Sub RelayEdits_ReachTheConfigurationWhenTheTabIsLeft()
        Using form = LoadedForm()
            form.tabCtrl_.SelectedTab = form.tabRele
            ' FindStringExact matches the whole entry "7,1", so an entry that merely begins with
            ' "7,1" is not picked.
            form.listboxFixedCC.SelectedIndex = form.listboxFixedCC.FindStringExact("7,1")
            form.npdDelayOperationCC.Value = 7
            ' Relay edits are copied into sectionChCommut when the relay tab is left, so the
            ' assertion must come after this switch.
            form.tabCtrl_.SelectedTab = form.tabCtrlConf
            Assert.Equal(7, configDateDevice.sectionChCommut(0).delayTripCC)
        End Using
    End Sub

    <Fact>
    Public Sub KeysAndOutputUnitControls_LieInsideTheirTabPages()
        Using form As New FormWithoutLoad()
            form.Show()
            For Each ctrl As System.Windows.Forms.Control In New System.Windows.Forms.Control() {form.btnAddKeys, form.listAddrDevUnlink}
                ' The control's bounds are in its parent's client coordinates, so Contains fails
                ' when any part of the control is clipped off its tab page. The message carries
                ' the name and bounds to show which control failed.
                Assert.True(ctrl.Parent.ClientRectangle.Contains(ctrl.Bounds), ctrl.Name & " " & ctrl.Bounds.ToString)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RelayDroppedIntoFixedList_IsSelectedAndTakesTheType()
        Using form = LoadedForm()
            form.tabCtrl_.SelectedTab = form.tabRele
            ' The private field numAttribtChanComm is set through reflection because no UI step in
            ' this test gives it the value 1 before the drop.
            GetType(Main_Form).GetField("numAttribtChanComm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(form, 1)
            ' The DataObject carries "7,3" as text. Key state and coordinates are 0, and Copy is
            ' both the allowed and the proposed effect.
            Raise(form.listboxFixedCC, "OnDragDrop", New System.Windows.Forms.DragEventArgs(New System.Windows.Forms.DataObject("7,3"), 0, 0, 0,
                  System.Windows.Forms.DragDropEffects.Copy, System.Windows.Forms.DragDropEffects.Copy))
            Assert.Equal("7,3", form.listboxFixedCC.SelectedItem)
            form.listboxTypeCC.SelectedIndex = 4
            form.tabCtrl_.SelectedTab = form.tabCtrlConf
            ' Builds a "module,relay" to type map from entries with a module number above 0.
            ' ToDictionary throws on a duplicate key, so two entries for one relay fail the test.
            Dim relays = configDateDevice.sectionChCommut.Where(Function(c) c.numRelayModul > 0).ToDictionary(Function(c) c.numRelayModul & "," & c.numRelayInRelayModul, Function(c) c.codeTypeCC)
            Assert.Equal(4, relays("7,3"))
            ' Relay 8,2 keeps its type 6, which shows the drop and the type choice touched only
            ' 7,3.
            Assert.Equal(6, relays("8,2"))
        End Using
    End Sub

    <Fact>
    Public Sub KeyDelete_WithNoKeyChosen_KeepsTheKeys()
        Using form = LoadedForm()
            Dim count As Integer = form.listKey.Items.Count
            form.listKey.ClearSelected()
            ' Messages closes any message box the delete shows, so the click cannot block the test
            ' while the key count is compared.
            Messages(Sub() Raise(form.btnDelKey, "OnClick", EventArgs.Empty))
            Assert.Equal(count, form.listKey.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub KeysDialog_KeyAcceptedAfterARefusedOne_IsKept()
        ' The form is not used directly; creating it loads SAVE.TXT into the shared configuration
        ' that the dialog checks codes against.
        Using form = LoadedForm(), keys As New Keys()
            keys.Show()
            Assert.Contains("Внимание! Ключ уже используется!", Messages(Sub() AddTypedKey(keys, "0123456789AB")))
            ' The refused edit is cancelled first, because the next AddTypedKey begins with "New".
            PressMouse(keys.cancelEditKey)
            Assert.Empty(Messages(Sub() AddTypedKey(keys, "B1B2B3B4B5B6")))
            Assert.Equal("B1B2B3B4B5B6", keys.keysZone.Item(5, keys.keysZone.RowCount - 1).Value)
            Assert.Null(keys.Tag)
        End Using
    End Sub

    <Fact>
    Public Sub KeysDialog_KeyChangedAfterAPortalKey_IsCheckedAsATypedKey()
        Using form = LoadedForm(), keys As New Keys()
            keys.Show()
            AddTypedKey(keys, "00A1B2C3D4E5")
            Raise(keys.newKey, "OnClick", EventArgs.Empty)
            Raise(keys.inputCodePortal, "OnClick", EventArgs.Empty)
            keys.keysZone.EditingControl.Text = "123456"
            keys.keysZone.EndEdit()
            PressMouse(keys.okEditKey)
            ' Each call selects column 5 of row 0, presses change, types the code and applies it,
            ' then returns the captions of any messages shown.
            Dim change = Function(code As String) Messages(Sub()
                                                               keys.keysZone.CurrentCell = keys.keysZone.Item(5, 0)
                                                               Raise(keys.changeKey, "OnClick", EventArgs.Empty)
                                                               keys.keysZone.EditingControl.Text = code
                                                               keys.keysZone.EndEdit()
                                                               PressMouse(keys.okEditKey)
                                                           End Sub)
            ' Although the last key entered was a portal key, changing row 0 must be checked as a
            ' typed key: a 12-character code passes silently and a 5-character one is refused.
            Assert.Empty(change("00A1B2C3D4E6"))
            ' Row 1, the portal key, keeps its column 6 value, so changing row 0 left it
            ' untouched.
            Assert.Equal("214365ffff01", keys.keysZone.Item(6, 1).Value)
            Assert.Contains("Длина ключа слишком мала!", change("12345"))
        End Using
    End Sub

    <Fact>
    Public Sub AboutBox_ShowsTheVersion()
        Using about As New fAbout()
            about.Show()
            ' The version must be "Версия", then digits, a dot and exactly two digits, with
            ' nothing after.
            Assert.Matches("^Версия \d+\.\d\d$", about.lbVersion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsDialog_TwoPowerSourcesApplied_AreWritten()
        Using form = LoadedForm(), dlg As New setting()
            ' These values are set before the dialog is shown, so the dialog fills its controls
            ' from them.
            configDateDevice.sectionHighwayRS485.teamFormatPeriod = 3000
            configDateDevice.sectionHighwayRS485.valueOfPause = 1500
            dlg.Show()
            dlg.cbWorkPanel2SourcePower.Checked = True
            Raise(dlg.btnOkSetting, "OnClick", EventArgs.Empty)
            ' WrittenLines runs the program's own writer into a temporary file in code page 1251
            ' and reads the lines back.
            Dim written As String() = WrittenLines(form)
            Assert.Contains("U0=1,1,1", written)
            Assert.Contains("PAUSE=0,0", written)
        End Using
    End Sub

    <Fact>
    Public Sub AlertGroups_DeviceDroppedOnAnotherGroup_MovesAndIsWritten()
        Using form = LoadedForm()
            ' FindString returns -1 when no entry starts with "12, ", and Items(-1) would throw.
            Dim item As String = form.lboxGroupsAlerts3.Items(form.lboxGroupsAlerts3.FindString("12, "))
            form.lboxGroupsAlerts3.ClearSelected()
            ' The mouse press on group 3 comes before the drop, as a real drag would start there.
            PressMouse(form.lboxGroupsAlerts3)
            Raise(form.lboxGroupsAlerts7, "OnDragDrop", New System.Windows.Forms.DragEventArgs(New System.Windows.Forms.DataObject(item), 0, 0, 0,
                  System.Windows.Forms.DragDropEffects.Copy, System.Windows.Forms.DragDropEffects.Copy))
            Assert.DoesNotContain(item, form.lboxGroupsAlerts3.Items.Cast(Of String))
            Assert.Contains(item, form.lboxGroupsAlerts7.Items.Cast(Of String))
            Assert.Contains("D12=51/0,7", WrittenLines(form))
        End Using
    End Sub

    <Fact>
    Public Sub HelpTab_HoldsTheHelpText()
        Using form As New FormWithoutLoad()
            ' OnLoad is skipped here, so this text must already be in place once the form is
            ' constructed.
            Assert.StartsWith("Программа «Конфигуратор» готовит конфигурацию пульта", form.help.Text)
        End Using
    End Sub
End Class
