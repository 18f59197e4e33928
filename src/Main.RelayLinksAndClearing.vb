' Part of the main form that links and unlinks channel indicators to a fixed switching channel,
' resets the form's tabs, and trims loaded configuration masks to the indicators and devices
' actually present. The link and unlink handlers read the selected switching channel's mask and
' set or clear one bit per indicator highlighted with colorSel. They then repaint with
' ShowChCommLinkChnInd and store the mask back into arrRelayModul_SwitchChans. The two check
' routines build a 50-hex-digit presence mask of indicators and a 10-digit mask of connected
' devices, then AND the stored masks in sectionTM, sectionConctDevice and sectionChCommut against
' them. ClearAllTabsProgram runs the clearing helpers in an order that the key tab depends on.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The selected list item is parsed into a module number and a relay number before the
    ''' enabled-panel and empty-list guards run. The mask then comes from
    ''' GetMaskaChComm_OfFixedChComm, and an empty mask ends the method with nothing changed.
    ''' </summary>
    Private Sub BtnConnect_ChanCommWithRele()
        Dim maskOfNumRele As String = ""
        Dim selectChanComm As String
        Dim numRele, numRayon As Integer
        Dim indOfNumCChan, indOfNumRay As String
        Dim notValueMask As String = ""
        selectChanComm = CStr(listboxFixedCC.SelectedItem)
        indOfNumCChan = ""
        indOfNumRay = ""
        numRele = 0
        numRayon = 0
        getNumModulRele_NumReleOfListKK(selectChanComm, numRayon, numRele)
        If Not MainPanelForCC.Enabled Then Return
        If listboxFixedCC.Items.Count <= 0 Then Return
        GetMaskaChComm_OfFixedChComm(selectChanComm, maskOfNumRele, notValueMask)
        If maskOfNumRele = "" Then Return
        ' Indicators are numbered 1 to 200 while the arrays are 0-based, so index i is indicator
        ' i+1. Each indicator currently colored colorSel gets its bit set through ChangeMaskKey(…,
        ' True), is recolored to colorSelChnIndOfKeys and is flagged as linked.
        For i = 0 To 199
            indOfNumCChan = CStr((i + 1))
            If ColorChnIndLinkChComm(i) = colorSel Then
                maskOfNumRele = ChangeMaskKey(indOfNumCChan, maskOfNumRele, True)
                ColorChnIndLinkChComm(i) = colorSelChnIndOfKeys
                ISChnIndLinkChComm(i) = True
            End If
        Next i
        ShowChCommLinkChnInd()
        ' Only the first seven rows are searched. The row whose column 0 holds numRelayModul equal
        ' to numRayon receives the mask in column numRele-1, so relay 3 of that module is written
        ' to column 2. If no row matches, the updated mask is kept only in the indicator arrays
        ' and is not stored.
        For kk = 0 To 6
            If arrRelayModul_SwitchChans(kk, 0).numRelayModul = numRayon Then
                arrRelayModul_SwitchChans(kk, numRele - 1).maskZon200bit = maskOfNumRele
                Exit Sub
            End If
        Next kk

    End Sub

    ''' <summary>
    ''' Mirrors BtnConnect_ChanCommWithRele with the same lookup and guards. Here ChangeMaskKey is
    ''' called with False to clear bits, and the affected indicators go back to colorOff and are
    ''' flagged as unlinked.
    ''' </summary>
    Private Sub BtnUnlinkReleGraf_Body()
        Dim maskOfNumRele As String = ""
        Dim keyID As UInteger = 0
        Dim selectChanComm As String
        Dim numRele, numRayon As Integer
        Dim indOfNumCChan, indOfNumRay As String
        Dim notValueMask As String = ""
        selectChanComm = CStr(listboxFixedCC.SelectedItem)
        numRele = 0
        numRayon = 0
        getNumModulRele_NumReleOfListKK(selectChanComm, numRayon, numRele)
        indOfNumRay = ""
        If Not (MainPanelForCC.Enabled And listboxFixedCC.Items.Count > 0) Then Return
        GetMaskaChComm_OfFixedChComm(selectChanComm, maskOfNumRele, notValueMask)
        If maskOfNumRele = "" Then Return
        For i = 0 To 199
            indOfNumCChan = CStr((i + 1))
            If ColorChnIndLinkChComm(i) = colorSel Then
                maskOfNumRele = ChangeMaskKey(indOfNumCChan, maskOfNumRele, False)
                ColorChnIndLinkChComm(i) = colorOff
                ISChnIndLinkChComm(i) = False
            End If
        Next i
        ShowChCommLinkChnInd()
        ' Stores the cleared mask in the same relay module row and column as the link routine, so
        ' the two operations stay symmetric.
        For kk = 0 To 6
            If arrRelayModul_SwitchChans(kk, 0).numRelayModul = numRayon Then
                arrRelayModul_SwitchChans(kk, numRele - 1).maskZon200bit = maskOfNumRele
                Exit Sub
            End If
        Next kk
    End Sub

    Private Sub fixChanCommWithRele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fixChanCommWithRele.Click
        BtnConnect_ChanCommWithRele()
    End Sub

    Private Sub undockChanCommWithRele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles undockChanCommWithRele.Click
        BtnUnlinkReleGraf_Body()
    End Sub

    ''' <summary>
    ''' True only when device number numBlockRele (1-based) has typeDev 9 and lies within indexes
    ''' 0..49.
    ''' </summary>
    Private Function CheckAllRelesIsLinkChCommWChIndIsNotBlock(ByVal numBlockRele As Integer)
        ' The loop scans all 50 entries instead of indexing directly. For example, numBlockRele 3
        ' yields True only when entry 2 has typeDev 9, and any value outside 1..50 simply yields
        ' False.
        For il = 0 To 49
            If PrjConstants.configDateDevice.sectionConctDevice(il).typeDev = 9 And numBlockRele = il + 1 Then
                Return True
            End If
        Next il
        Return False
    End Function

    'menujournalekp 

    Private Sub btnSaveJrnEvnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveJrnEvnt.Click
        ' The dialog is prefilled with a default .rtf file name, the RTF filter is preselected,
        ' and browsing starts at the drive root.
        SaveFileDialog1.FileName = "ЖурналОКП.rtf"
        SaveFileDialog1.Filter = "rtf-файлы (*.rtf)|*.rtf|Все файлы (*.*)|*.*"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.Title = ""
        Dim MyDocumentPath As String = "C:\"
        SaveFileDialog1.InitialDirectory = MyDocumentPath

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Called with only a path, RichTextBox.SaveFile writes rich text format. A cancelled
            ' dialog writes nothing.
            rtbJrnEvnt.SaveFile(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub ClearTabKeys()
        ' When the key list is empty, the indicator display is reset with an all-zero mask.
        ' ShowKeyLinkChnInd runs in both cases.
        If listKey.Items.Count <= 0 Then ShowChIndLinckNotLinckWithKey("0000000000000000000000000000000000000000000000000")
        ShowKeyLinkChnInd()
    End Sub

    Private Sub VerifyConfIsCorrect()
        ShowKeyLinkChnInd()
    End Sub

    Private Sub ClearTabLinkPOO()
        listAddrPOOFLink.Items.Clear()
        listAddrDevLink.Items.Clear()
        listAddrDevUnlink.Items.Clear()
    End Sub

    ''' <summary>
    ''' Resets the switching-channel tab: type index 0, delay 0, operating time 1, and every
    ''' indicator unlinked and painted colorOff.
    ''' </summary>
    Private Sub ClearTabChnComms()
        Dim j As Integer
        listChComLinkChnInd.Items.Clear()
        listboxTypeCC.SelectedIndex = 0
        npdDelayOperationCC.Value = 0
        npdOperatingTimeCC.Value = 1
        For i = 0 To 199
            ColorChnIndLinkChComm(i) = colorOff
            ISChnIndLinkChComm(i) = False
        Next
        ' Indicator controls are named "CI_<n>_" and spread in blocks of 50 over four panels. For
        ' example, i = 57 refers to "CI_58_" on AddPanelForCC1. The BackColor is set to colorOff
        ' first, and SetColorChInd may then repaint it according to the indicator's number.
        For i = 0 To 199
            j = i
            Select Case j
                Case 0 To 49
                    MainPanelForCC.Controls("CI_" & CStr(i + 1) & "_").BackColor = colorOff
                    SetColorChInd(MainPanelForCC.Controls("CI_" & CStr(i + 1) & "_"), i + 1)
                Case 50 To 99
                    AddPanelForCC1.Controls("CI_" & CStr(i + 1) & "_").BackColor = colorOff
                    SetColorChInd(AddPanelForCC1.Controls("CI_" & CStr(i + 1) & "_"), i + 1)
                Case 100 To 149
                    AddPanelForCC2.Controls("CI_" & CStr(i + 1) & "_").BackColor = colorOff
                    SetColorChInd(AddPanelForCC2.Controls("CI_" & CStr(i + 1) & "_"), i + 1)
                Case 150 To 199
                    AddPanelForCC3.Controls("CI_" & CStr(i + 1) & "_").BackColor = colorOff
                    SetColorChInd(AddPanelForCC3.Controls("CI_" & CStr(i + 1) & "_"), i + 1)
            End Select
        Next

    End Sub

    Private Sub ClearTabGroupsAlerts()
        lboxGroupsAlerts0.Items.Clear()
        lboxGroupsAlerts1.Items.Clear()
        lboxGroupsAlerts2.Items.Clear()
        lboxGroupsAlerts3.Items.Clear()
        lboxGroupsAlerts4.Items.Clear()
        lboxGroupsAlerts5.Items.Clear()
        lboxGroupsAlerts6.Items.Clear()
        lboxGroupsAlerts7.Items.Clear()
    End Sub

    ''' <summary>
    ''' Hides all eighteen zone controls, zn0 through zn17.
    ''' </summary>
    Private Sub ClearZones()
        zn0Vc2015_.Visible = False
        zn1Vc2015_.Visible = False
        zn2Vc2015_.Visible = False
        zn3Vc2015_.Visible = False
        zn4Vc2015_.Visible = False
        zn5Vc2015_.Visible = False
        zn6Vc2015_.Visible = False
        zn7Vc2015_.Visible = False
        zn8Vc2015_.Visible = False
        zn9Vc2015_.Visible = False
        zn10Vc2015_.Visible = False
        zn11Vc2015_.Visible = False
        zn12Vc2015_.Visible = False
        zn13Vc2015_.Visible = False
        zn14Vc2015_.Visible = False
        zn15Vc2015_.Visible = False
        zn16Vc2015_.Visible = False
        zn17Vc2015_.Visible = False
    End Sub

    ''' <summary>
    ''' Same four-panel layout as ClearTabChnComms, but the configuration tab names its controls
    ''' "CI&lt;n&gt;" without underscores, on mainAddPanel and AddPanel1 to AddPanel3.
    ''' </summary>
    Private Sub ClearTabCtrlConf()
        Dim j As Integer
        For i = 0 To 199
            j = i
            Select Case j
                Case 0 To 49
                    mainAddPanel.Controls("CI" & CStr(i + 1)).BackColor = colorOff
                    SetColorChInd(mainAddPanel.Controls("CI" & CStr(i + 1)), i + 1)
                Case 50 To 99
                    AddPanel1.Controls("CI" & CStr(i + 1)).BackColor = colorOff
                    SetColorChInd(AddPanel1.Controls("CI" & CStr(i + 1)), i + 1)
                Case 100 To 149
                    AddPanel2.Controls("CI" & CStr(i + 1)).BackColor = colorOff
                    SetColorChInd(AddPanel2.Controls("CI" & CStr(i + 1)), i + 1)
                Case 150 To 199
                    AddPanel3.Controls("CI" & CStr(i + 1)).BackColor = colorOff
                    SetColorChInd(AddPanel3.Controls("CI" & CStr(i + 1)), i + 1)
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Order matters here. listKey and all 256 arrKeysMask entries are emptied before ClearTabKeys
    ''' runs, so ClearTabKeys finds no keys and repaints indicators from the all-zero mask.
    ''' </summary>
    Private Sub ClearAllTabsProgram()
        ClearTabCtrlConf()
        ClearZones()
        listKey.Items.Clear()
        For i = 0 To 255
            arrKeysMask(i) = ""
        Next
        ClearTabKeys()
        ClearTabGroupsAlerts()
        ClearTabChnComms()
        listboxFreeCC.Items.Clear()
        listboxFixedCC.Items.Clear()
        ClearTabLinkPOO()

    End Sub

    ''' <summary>
    ''' Rereads the configuration through ReadConfFileDev(False). It then drops any indicator
    ''' binding whose device has typeDev &lt;= 0; the device number is the text of adrDev after its
    ''' first character, taken as 1-based.
    ''' </summary>
    Private Sub CheckReadingConf()
        Dim str_revers As String
        ReadConfFileDev(False)
        For j = 0 To 199
            If PrjConstants.configDateDevice.sectionChInd(j).adrDev <> "" Then
                If PrjConstants.configDateDevice.sectionConctDevice(CInt(Mid(PrjConstants.configDateDevice.sectionChInd(j).adrDev, 2)) - 1).typeDev <= 0 Then
                    PrjConstants.configDateDevice.sectionChInd(j).adrDev = ""
                    PrjConstants.configDateDevice.sectionChInd(j).adrZone = ""
                End If
            End If
        Next
        ' maskFFFF holds one hex digit per four indicators: indicator index j sets bit j Mod 4 of
        ' digit j \ 4. For example, j = 6 sets digit 1 to "4", and adding j = 7 turns it into "C".
        ' Only bindings whose adrDev is longer than one character count as present.
        Dim maskFFFF(49) As Char
        For j = 0 To 49
            maskFFFF(j) = CChar("0")
        Next
        For j = 0 To 199
            If PrjConstants.configDateDevice.sectionChInd(j).adrDev.Length > 1 Then
                maskFFFF(j \ 4) = CChar(Hex(Convert.ToInt32(maskFFFF(j \ 4), 16) Or (1 << (j Mod 4))))
            End If
        Next
        ' maskForKK applies the same packing to devices 0..39 with typeDev > 0, giving 10 digits.
        Dim maskForKK(9) As Char
        For j = 0 To 9
            maskForKK(j) = CChar("0")
        Next
        For j = 0 To 39
            If PrjConstants.configDateDevice.sectionConctDevice(j).typeDev > 0 Then
                maskForKK(j \ 4) = CChar(Hex(Convert.ToInt32(maskForKK(j \ 4), 16) Or (1 << (j Mod 4))))
            End If
        Next

        ' Each character is read from the right end of the stored mask, ANDed with maskFFFF(m) and
        ' prepended. As a result, stored position k is filtered by maskFFFF(49-k), so the last
        ' character of a stored mask pairs with indicators 1 to 4. For example, a last character
        ' "F" with maskFFFF(0) = "3" becomes "3". Stored masks must be at least 50 characters
        ' long.
        For j = 0 To 255
            If PrjConstants.configDateDevice.sectionTM(j).maskZon200bit.Length > 0 Then
                str_revers = ""
                For m = 0 To 49
                    str_revers = Hex(Convert.ToInt32(PrjConstants.configDateDevice.sectionTM(j).maskZon200bit(50 - m - 1), 16) And Convert.ToInt32(maskFFFF(m), 16)) & str_revers
                Next
                PrjConstants.configDateDevice.sectionTM(j).maskZon200bit = str_revers
            End If
        Next
        'Управляемые реле
        For j = 0 To 39
            ' Only devices with typeDev 5 or 7 that have a non-empty maskForPOO are trimmed. Their
            ' 10 digits pair with maskForKK in the same reversed way.
            If PrjConstants.configDateDevice.sectionConctDevice(j).maskForPOO.Length > 0 And
            (PrjConstants.configDateDevice.sectionConctDevice(j).typeDev = 5 Or
            PrjConstants.configDateDevice.sectionConctDevice(j).typeDev = 7) Then
                str_revers = ""
                For m = 0 To 9
                    str_revers = Hex(Convert.ToInt32(PrjConstants.configDateDevice.sectionConctDevice(j).maskForPOO((10) - m - 1), 16) And Convert.ToInt32(maskForKK(m), 16)) & str_revers
                Next
                PrjConstants.configDateDevice.sectionConctDevice(j).maskForPOO = str_revers
            End If
        Next

        ' Twenty switching-channel masks are trimmed like the sectionTM masks. Entries equal to
        ' emptyMaska or Nothing are left as they are.
        For j = 0 To 19
            If PrjConstants.configDateDevice.sectionChCommut(j).maskZon200bit <> emptyMaska And PrjConstants.configDateDevice.sectionChCommut(j).maskZon200bit IsNot Nothing Then
                str_revers = ""
                For m = 0 To 49
                    str_revers = Hex(Convert.ToInt32(PrjConstants.configDateDevice.sectionChCommut(j).maskZon200bit(50 - m - 1), 16) And Convert.ToInt32(maskFFFF(m), 16)) & str_revers
                Next
                PrjConstants.configDateDevice.sectionChCommut(j).maskZon200bit = str_revers
            End If
        Next

    End Sub

    ''' <summary>
    ''' Repeats the checks of CheckReadingConf without rereading the file. It first wipes the
    ''' bindings of indicators 51 to 200 that belong to additional panels flagged absent, so those
    ''' bits drop out of maskFFFF.
    ''' </summary>
    Private Sub CheckReadingConfWitoutReafConf()
        Dim str_revers As String
        If isAddPanel1 = False Then
            For tyu = 50 To 99
                PrjConstants.configDateDevice.sectionChInd(tyu).adrDev = ""
                PrjConstants.configDateDevice.sectionChInd(tyu).adrZone = ""
            Next

        End If
        If isAddPanel2 = False Then
            For tyu = 100 To 149
                PrjConstants.configDateDevice.sectionChInd(tyu).adrDev = ""
                PrjConstants.configDateDevice.sectionChInd(tyu).adrZone = ""
            Next
        End If
        If isAddPanel3 = False Then
            For tyu = 150 To 199
                PrjConstants.configDateDevice.sectionChInd(tyu).adrDev = ""
                PrjConstants.configDateDevice.sectionChInd(tyu).adrZone = ""
            Next
        End If
        For j = 0 To 199
            If PrjConstants.configDateDevice.sectionChInd(j).adrDev <> "" Then
                If PrjConstants.configDateDevice.sectionConctDevice(CInt(Mid(PrjConstants.configDateDevice.sectionChInd(j).adrDev, 2)) - 1).typeDev <= 0 Then
                    PrjConstants.configDateDevice.sectionChInd(j).adrDev = ""
                    PrjConstants.configDateDevice.sectionChInd(j).adrZone = ""
                End If
            End If
        Next
        Dim maskFFFF(49) As Char
        For j = 0 To 49
            maskFFFF(j) = CChar("0")
        Next
        For j = 0 To 199
            If PrjConstants.configDateDevice.sectionChInd(j).adrDev.Length > 1 Then
                maskFFFF(j \ 4) = CChar(Hex(Convert.ToInt32(maskFFFF(j \ 4), 16) Or (1 << (j Mod 4))))
            End If
        Next

        Dim maskForKK(9) As Char
        For j = 0 To 9
            maskForKK(j) = CChar("0")
        Next
        For j = 0 To 39
            If PrjConstants.configDateDevice.sectionConctDevice(j).typeDev > 0 Then
                maskForKK(j \ 4) = CChar(Hex(Convert.ToInt32(maskForKK(j \ 4), 16) Or (1 << (j Mod 4))))
            End If
        Next


        For j = 0 To 255
            If PrjConstants.configDateDevice.sectionTM(j).maskZon200bit.Length > 0 Then
                str_revers = ""
                For m = 0 To 49
                    str_revers = Hex(Convert.ToInt32(PrjConstants.configDateDevice.sectionTM(j).maskZon200bit(50 - m - 1), 16) And Convert.ToInt32(maskFFFF(m), 16)) & str_revers
                Next
                PrjConstants.configDateDevice.sectionTM(j).maskZon200bit = str_revers
            End If
        Next
        'запись управляемых реле
        For j = 0 To 39
            If PrjConstants.configDateDevice.sectionConctDevice(j).maskForPOO.Length > 0 And
            (PrjConstants.configDateDevice.sectionConctDevice(j).typeDev = 5 Or
            PrjConstants.configDateDevice.sectionConctDevice(j).typeDev = 7) Then

                ' Unlike CheckReadingConf, maskForPOO is only left-padded with zeros to 10 digits
                ' here, not ANDed. For example, "3F" becomes "000000003F", and a mask already 10
                ' or more digits long stays unchanged.
                For m = 1 To (10 - PrjConstants.configDateDevice.sectionConctDevice(j).maskForPOO.Length)
                    PrjConstants.configDateDevice.sectionConctDevice(j).maskForPOO = "0" & PrjConstants.configDateDevice.sectionConctDevice(j).maskForPOO
                Next

            End If
        Next


        For j = 0 To 19
            If PrjConstants.configDateDevice.sectionChCommut(j).maskZon200bit <> emptyMaska And PrjConstants.configDateDevice.sectionChCommut(j).maskZon200bit IsNot Nothing Then
                str_revers = ""
                For m = 0 To 49
                    str_revers = Hex(Convert.ToInt32(PrjConstants.configDateDevice.sectionChCommut(j).maskZon200bit(50 - m - 1), 16) And Convert.ToInt32(maskFFFF(m), 16)) & str_revers
                Next
                PrjConstants.configDateDevice.sectionChCommut(j).maskZon200bit = str_revers
            End If
        Next
    End Sub

    ''' <summary>
    ''' Replaces the character at index through the ByRef argument. The index must lie in
    ''' 0..Length-1, or String.Remove throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub ReplaceCharInString(ByRef str As String, ByVal index As Integer, ByVal newSymb As Char)
        str = str.Remove(index, 1).Insert(index, newSymb.ToString())
    End Sub

    ''' <summary>
    ''' Returns the edited copy. Although str is ByRef, it is never assigned, so the caller's string
    ''' keeps its old value.
    ''' </summary>
    Public Function ReplaceCharInString2(ByRef str As String, ByVal index As Integer, ByVal newSymb As Char) As String
        Return str.Remove(index, 1).Insert(index, newSymb.ToString())
    End Function

    ''' <summary>
    ''' Each isAddPanel flag enables or disables that additional panel's indicator groups on all
    ''' three tabs together.
    ''' </summary>
    Public Sub BlockPanel()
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

    'Контекстное меню  для кнопок (индикаторы) Шкафа (каналы)  
    Private Sub ContextMenuStripForChnIndKeyMy_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

        ' Linking needs a selected key. Unlinking, deleting all and showing all need both keys and
        ' entries in listKeyOfChnInd. isChIndEnabled is applied last: True re-enables linking
        ' regardless of the earlier check, while False disables link, unlink and delete-all but
        ' leaves show-all as already set.
        fixChanIndWithKeys.Enabled = True
        If listKey.SelectedIndex = -1 Or listKey.Items.Count <= 0 Then fixChanIndWithKeys.Enabled = False
        undockChanIndWithKeys.Enabled = True
        delAllKeysChnInd.Enabled = True
        showAllKeysChnInd.Enabled = True
        If listKey.Items.Count <= 0 Or listKeyOfChnInd.Items.Count <= 0 Then
            undockChanIndWithKeys.Enabled = False
            delAllKeysChnInd.Enabled = False
            showAllKeysChnInd.Enabled = False
        End If
        If isChIndEnabled = True Then
            fixChanIndWithKeys.Enabled = True
        Else
            undockChanIndWithKeys.Enabled = False
            fixChanIndWithKeys.Enabled = False
            delAllKeysChnInd.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the per-indicator key list, assuming arrKeysMask is indexed in step with listKey.
    ''' Items without a comma are skipped. For the others, the 12-character address starts two
    ''' characters after the comma and is prefixed with the item's first five characters when
    ''' IsDevLinckPoo reports the indicator in that key's mask.
    ''' </summary>
    Private Sub RefreshWinKeyOfChInd(ByVal numChInd As Integer)
        Dim strNumKey As String
        Dim ind As Integer = 0
        Dim indxKey As Integer
        Dim strSearch_SubstKey, strAdrFullKey, strMaskKey As String
        indxKey = 0
        strNumKey = "" 'index keys in listKey
        listKeyOfChnInd.Items.Clear()
        For i = ind To listKey.Items.Count - 1
            strNumKey = ""
            strSearch_SubstKey = CStr(listKey.Items(i))
            strAdrFullKey = ""
            indxKey = InStr(strSearch_SubstKey, ",")
            If indxKey > 0 Then
                strAdrFullKey = Mid(CStr(listKey.Items(i)), indxKey + 2, 12)
                strMaskKey = arrKeysMask(i)
                If IsDevLinckPoo(numChInd - 1, Trim(strMaskKey)) Then
                    listKeyOfChnInd.Items.Add(Mid(CStr(listKey.Items(i)), 1, 5) & strAdrFullKey)
                End If
            End If
        Next


    End Sub

    ''' <summary>
    ''' Loops over as many entries as listKeyOfChnInd holds but reads arrAllKeyChanInd, so both must
    ''' list the same keys in the same order. Each key loses the numChnInd bit in arrKeysMask and in
    ''' the first sectionTM entry with a matching keyID. The list is cleared even when nothing was
    ''' unlinked.
    ''' </summary>
    Private Sub UnlinkAllKeyOfChInd(ByVal numChnInd As Integer)
        Dim numKey As Integer
        Dim keyId As String
        Dim strMaskAndKey As String
        Dim keyID2, strMaskKey As String
        Dim colodButon As Color
        Dim x As UInteger = 0
        strMaskAndKey = ""
        keyId = ""
        numKey = CInt(listKeyOfChnInd.Items.Count)
        keyID2 = ""
        ColorChnIndLinkKeys(numChnInd - 1) = colorOff
        ColorChnIndLinkKeys(numChnInd - 1) = colorOff
        If MainPanelForKeys.Enabled And numKey > 0 Then
            For i = 0 To numKey - 1
                keyID2 = arrAllKeyChanInd(i).keyID
                strMaskAndKey = arrKeysMask(arrAllKeyChanInd(i).indxKey)
                strMaskAndKey = ChangeMaskKey(numChnInd, strMaskAndKey, False)
                arrKeysMask(arrAllKeyChanInd(i).indxKey) = strMaskAndKey
                For ii = 0 To PrjConstants.configDateDevice.sectionTM.Length - 1
                    If PrjConstants.configDateDevice.sectionTM(ii).keyID = keyID2 Then
                        PrjConstants.configDateDevice.sectionTM(ii).maskZon200bit = strMaskAndKey
                        Exit For
                    End If
                Next

            Next
            'выводим в листбокс Ключи индикатора адрес ключа и ккластер
            ShowKeyLinkChnInd()
        End If
        listKeyOfChnInd.Items.Clear()

    End Sub

    Private Sub Timer_IsLinkDevice_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_IsLinkDevice.Tick

    End Sub

    ''' <summary>
    ''' numDev is a 1-based device number in text form. A typeDev of -1, or any code not listed
    ''' below, returns an empty string.
    ''' </summary>
    Public Function TypeDeviceOfNumDevc(ByVal numDev As String) As String
        Dim type_Dev As String = ""
        If PrjConstants.configDateDevice.sectionConctDevice(CDbl(numDev) - 1).typeDev <> -1 Then
            Select Case PrjConstants.configDateDevice.sectionConctDevice(CDbl(numDev) - 1).typeDev
                Case 0
                    type_Dev = typeReserveStr
                Case 1
                    type_Dev = typeMainPanelStr
                Case 2
                    type_Dev = typeAddPanelStr
                    ' For an additional panel, numDev is compared as text with the two accepted
                    ' addresses of each panel. A match enables that panel's indicator and key
                    ' groups; otherwise, a warning is appended to the returned text.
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
                            type_Dev = type_Dev & ", адрес Дополнительная панель не корретный! "
                    End Select
                Case 5
                    type_Dev = typeVectorMPStr
                Case 6
                    type_Dev = typeVectorMPRepeaterStr
                Case 7
                    type_Dev = typeVectorMRStr
                Case 8
                    type_Dev = typeVectorMRRepeaterStr
                Case 9
                    type_Dev = typeReleStr
                Case 49
                    type_Dev = typeImitatorPPKPStr
                Case 50
                    type_Dev = typeVctAr2015Str
                Case 54
                    type_Dev = typeVct116Str
                Case 51
                    type_Dev = typeVctAlert2015Str
                Case 52
                    type_Dev = typeBlockWireSignProtectStr
            End Select
        End If
        Return type_Dev
    End Function

End Class
