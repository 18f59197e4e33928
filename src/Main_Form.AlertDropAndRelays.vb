' Moves items between list boxes by drag and drop, and keeps a 7-by-4 table of relay switching
' channels, arrRelayModul_SwitchChans, in step with the editing controls. List items are strings
' such as "3,2", which getNumModulRele_NumReleOfListKK splits into a module number and a relay
' number; the table entry for them is found in column relay minus one. A MouseDown handler records
' the source list and starts the drag, and the DragDrop handler removes the item from that source,
' adds it to the target and updates the table. Selecting a fixed channel loads its entry into the
' controls while isSelectNewFixedChComm is True, so the value-change handlers do not write it
' back. TransfFromTempArrToConfigDateDevice then packs the occupied entries into configDateDevice.
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    'О сост. релейных модулей и параметрах р.к. ВО ВРЕМЯ РАБОТЫ ПРОГРАММЫ

#Region "1. Обработка событий"
    ''' <summary>
    ''' Shared drop handler for the eight alert-group lists. It relies on numGroupAlertsSource,
    ''' which is set outside this file, to know which list the dragged string came from. It moves
    ''' the string to the list it was dropped on, then stores that list's group number in the device
    ''' section named by the string's leading number.
    ''' </summary>
    Private Sub lboxGroupsAlerts1_2_3_4_5_6_7_DragDrop(sender As Object, _
                              e As System.Windows.Forms.DragEventArgs) Handles lboxGroupsAlerts0.DragDrop, lboxGroupsAlerts1.DragDrop, lboxGroupsAlerts2.DragDrop, lboxGroupsAlerts3.DragDrop, lboxGroupsAlerts4.DragDrop, lboxGroupsAlerts5.DragDrop, lboxGroupsAlerts6.DragDrop, lboxGroupsAlerts7.DragDrop
        'Удаление перепечтыемого элемента из начального ListBox.a
        Select Case numGroupAlertsSource
            ' A source value outside 0 to 7 removes nothing, so the string would then exist in two
            ' lists. Dropping onto the source list removes the string and adds it again below,
            ' which moves it to the end of that list.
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

        ' The target is picked by comparing the sender's control name. This is a late-bound call
        ' on Object.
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

        ' The group number is the last character of the target's name, so each list name must end
        ' in a single digit. For example, "lboxGroupsAlerts5" gives 5.
        Dim tempStr As String = e.Data.GetData("System.String")
        Dim numbSections As Integer = 0
        Dim numGroupNotific As Integer = CInt(Mid(sender.name, CInt(sender.name.length)))
        If tempStr.Length > 0 Then
            ' InStr is 1-based, and posit > 1 requires at least one character before the comma. If
            ' the number cannot be parsed, the exception is swallowed and numbSections stays 0.
            Dim posit As Integer = InStr(tempStr, ",")
            If posit > 1 Then
                Try
                    numbSections = CInt(Mid(tempStr, 1, posit - 1))
                Catch ex As Exception

                End Try
            End If
            ' Section numbers in the strings start at 1, while the array starts at 0. For example,
            ' "3,..." dropped on lboxGroupsAlerts5 sets sectionConctDevice(2).groupNumNotific to
            ' 5.
            configDateDevice.sectionConctDevice(numbSections - 1).groupNumNotific = numGroupNotific
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag from the free list and marks the source as free (numAttribtChanComm = 1),
    ''' which the drop handler reads. The selected index is saved before the drag, because the drop
    ''' removes the item from this list.
    ''' </summary>
    Private Sub listboxFreeCC_MouseDown(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxFreeCC.MouseDown

        Dim tempNumSelectIndx As Integer = listboxFreeCC.SelectedIndex
        numAttribtChanComm = 1
        If listboxFreeCC.SelectedItem Is Nothing = False Then
            ' DoDragDrop does not return until the drop has finished, so the code after it sees
            ' the list with the item already removed.
            listboxFreeCC.DoDragDrop(listboxFreeCC.SelectedItem, DragDropEffects.Copy)

            If listboxFreeCC.Items.Count = 0 Then
                Exit Sub
            End If
            ' This restores a sensible selection. If the removed item was the last one, its old
            ' index now equals Count, so the item before it is selected. For example, with 5 items
            ' and index 4 dragged out, Count becomes 4 and index 3 is selected. Otherwise the same
            ' index now holds the next item.
            If tempNumSelectIndx = listboxFreeCC.Items.Count Then
                If tempNumSelectIndx >= 0 Then
                    listboxFreeCC.SetSelected(tempNumSelectIndx - 1, True)
                End If
            Else
                If tempNumSelectIndx >= 0 Then
                    listboxFreeCC.SetSelected(tempNumSelectIndx, True)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the fixed list, with the source marked as fixed (numAttribtChanComm = 2).
    ''' After the drag, the selection is restored by the same last-item rule as the free list.
    ''' </summary>
    Private Sub listboxFixedCC_MouseDown(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxFixedCC.MouseDown

        ' Mono selects the item on mouse-down but raises SelectedIndexChanged on mouse-up, which the
        ' drag swallows: the item under the mouse is selected anew, so its parameters are shown.
        Dim indexUnderMouse As Integer = listboxFixedCC.IndexFromPoint(e.Location)
        If indexUnderMouse <> ListBox.NoMatches Then listboxFixedCC.ClearSelected() : listboxFixedCC.SelectedIndex = indexUnderMouse
        Dim tempNumSelectIndx As Integer = listboxFixedCC.SelectedIndex
        numAttribtChanComm = 2
        If listboxFixedCC.SelectedItem Is Nothing = False Then
            listboxFixedCC.DoDragDrop(listboxFixedCC.SelectedItem, DragDropEffects.Copy)
        End If

        If listboxFixedCC.Items.Count = 0 Then
            Exit Sub
        End If
        ' This branch only runs when Count is at least 1, so tempNumSelectIndx - 1 is never below
        ' 0 here.
        If tempNumSelectIndx = listboxFixedCC.Items.Count Then
            listboxFixedCC.SetSelected(tempNumSelectIndx - 1, True)
        Else
            If tempNumSelectIndx >= 0 Then
                listboxFixedCC.SetSelected(tempNumSelectIndx, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both lists accept drops only when the effect is set to Copy, because MouseDown offers only
    ''' DragDropEffects.Copy.
    ''' </summary>
    Private Sub listboxFreeCC_DragEnter(ByVal sender As Object, _
 ByVal e As System.Windows.Forms.DragEventArgs) Handles listboxFreeCC.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub listboxFixedCC_DragEnter(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.DragEventArgs) Handles listboxFixedCC.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' Splits "module,relay" at the first comma. For example, "3,2" gives 3 and 2. Without a comma
    ''' both outputs are 0. A part that is not numeric makes CInt throw.
    ''' </summary>
    Private Sub getNumModulRele_NumReleOfListKK(ByVal currentChComm As String, _
                                                       ByRef numBlockRele As Integer, _
                                                       ByRef numChCommutRele As Integer)
        Dim posit = InStr(currentChComm, ",")
        numBlockRele = 0
        numChCommutRele = 0
        If posit > 0 Then
            numBlockRele = CInt(Mid(currentChComm, 1, posit - 1))
            numChCommutRele = CInt(Mid(currentChComm, posit + 1))
        End If
    End Sub

    ''' <summary>
    ''' Shared drop handler for the free and fixed channel lists. It moves the dragged string
    ''' between them and resets the string's table entry. A drop into the fixed list marks the entry
    ''' as occupied, and a drop into the free list marks it as free.
    ''' </summary>
    Private Sub listboxFreelbCC_AnchoredCCDragDrop(ByVal sender As Object, _
                              ByVal e As System.Windows.Forms.DragEventArgs) _
                              Handles listboxFreeCC.DragDrop, listboxFixedCC.DragDrop
        Dim tempStr As String = e.Data.GetData("System.String")
        Dim numbSections As Integer = 0, numbCurrCommut As Integer = 0
        'собственно, само перетаскивание
        If numAttribtChanComm = 1 And sender.name = "listboxFreeCC" Or _
           numAttribtChanComm = 2 And sender.name = "listboxFixedCC" Then
            ' A drop back onto the list the drag started from changes nothing.
            Exit Sub
        End If
        'Удаление перепечтыемого элемента из начального listbox.a
        Select Case numAttribtChanComm
            Case 1
                listboxFreeCC.Items.Remove(e.Data.GetData("System.String"))
            Case 2
                listboxFixedCC.Items.Remove(e.Data.GetData("System.String"))
        End Select
        ' чей-то обработчик не позволяет добавлять элементы в Free listBox
        ' поэтому добавляем туда руками
        Select Case sender.name
            Case "listboxFreeCC"
                ' чей-то обработчик не позволяет добавлять элементы в 
                ' поэтому добавляем туда руками
                listboxFreeCC.Items.Add(e.Data.GetData("System.String"))
            Case "listboxFixedCC"
                listboxFixedCC.Items.Add(e.Data.GetData("System.String"))
                ' The dropped item is selected, which raises the fixed list's SelectedIndexChanged
                ' handlers. At that moment the table entry has not yet been reset by the call
                ' below.
                listboxFixedCC.SetSelected(listboxFixedCC.Items.IndexOf(tempStr), True)
                listboxTypeCC.Enabled = True
        End Select
        'Поиск/установка нового значения параметров реле-ключей
        Dim CodeTypeCC As Integer = 0, numSectionCommut As Integer = 0, _
            DelayTripCC As Integer = 0, _
            maska As String = emptyMaska, isFree As Boolean = True
        ' The entry becomes free only when the source was the fixed list, meaning the item went
        ' back to the free list.
        If numAttribtChanComm <> 1 Then isFree = True Else isFree = False
        ' Type, delay, operating time and mask are all reset: the three numbers are zero and the
        ' mask is emptyMaska.
        setNewVal_arrRelayModul_SwitchChans(tempStr, CodeTypeCC, numSectionCommut, DelayTripCC, maska, isFree)

        ' Once no fixed channels remain, the editing tab is cleared.
        If listboxFixedCC.Items.Count <= 0 Then
            ClearTabChnComms()
        End If
    End Sub

    ''' <summary>
    ''' This handler and the three after it all copy the free list's current selection into
    ''' numSelectIndx, so it follows clicks, hovering, mouse release and selection changes.
    ''' </summary>
    Private Sub listboxFreeCC_MouseClick(ByVal sender As Object, _
                               ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxFreeCC.MouseClick
        numSelectIndx = listboxFreeCC.SelectedIndex
    End Sub

    Private Sub listboxFreeCC_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles listboxFreeCC.MouseEnter
        numSelectIndx = listboxFreeCC.SelectedIndex
    End Sub

    Private Sub listboxFreeCC_MouseUp(ByVal sender As Object, _
                           ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxFreeCC.MouseUp
        numSelectIndx = listboxFreeCC.SelectedIndex
    End Sub

    Private Sub listboxFreeCC_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles listboxFreeCC.SelectedIndexChanged
        numSelectIndx = listboxFreeCC.SelectedIndex
    End Sub

    ''' <summary>
    ''' Shows the parameters of the selected fixed channel. It sets isSelectNewFixedChComm to True
    ''' first, so the type, delay and time handlers return without writing the displayed values back
    ''' into the table.
    ''' </summary>
    Private Sub listboxFixedCC_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles listboxFixedCC.SelectedIndexChanged
        Dim strFixedChComm As String = listboxFixedCC.SelectedItem
        Dim numBlokReleKK As Integer = 0, numReleKK As Integer = 0
        isSelectNewFixedChComm = True
        If strFixedChComm Is Nothing Then Exit Sub
        getNumModulRele_NumReleOfListKK(strFixedChComm, numBlokReleKK, numReleKK)
        ' Scans all 7 rows and 4 columns for an occupied entry whose module and relay numbers both
        ' match the selected string.
        For m As Integer = 0 To 6 '0line_arrRelayModul_SwitchChan6line
            For n As Integer = 0 To 3  '0col_arrRelayModul_SwitchChan3col
                ' An entry with a code outside 0 to 9 stops the load at once and clears the flag
                ' before leaving.
                If arrRelayModul_SwitchChans(m, n).numRelayModul = numBlokReleKK And _
                   arrRelayModul_SwitchChans(m, n).numRelayInRelayModul = numReleKK And _
                   arrRelayModul_SwitchChans(m, n).isFree = False Then
                    'Нахожден элем.arrRelayModul_SwitchChans, соотв. выбранной в списке реле-ключю
                    If arrRelayModul_SwitchChans(m, n).codeTypeCC <= -1 Or _
                        arrRelayModul_SwitchChans(m, n).codeTypeCC > 9 Then isSelectNewFixedChComm = False : Exit Sub
                    ' Codes 6, 8 and 9 are shown as list rows 5, 6 and 7. Any other code is used
                    ' directly as the row index. SetNewTypeFixedCC applies the reverse mapping.
                    Select Case arrRelayModul_SwitchChans(m, n).codeTypeCC 'Отобраз.тип к. коммутации
                        Case 6
                            listboxTypeCC.SetSelected(5, True)
                        Case 8
                            listboxTypeCC.SetSelected(6, True)
                        Case 9
                            listboxTypeCC.SetSelected(7, True)
                        Case Else
                            listboxTypeCC.SetSelected(arrRelayModul_SwitchChans(m, n).codeTypeCC, True)
                    End Select
                    npdDelayOperationCC.Value = arrRelayModul_SwitchChans(m, n).delayTripCC 'Отобр.знач. задержки
                    Dim timeWorkCC1 As Integer = arrRelayModul_SwitchChans(m, n).timeWorkCC
                    ' The stored time is passed through ChangeValue0_WorkCC before it is shown in
                    ' npdOperatingTimeCC.
                    ChangeValue0_WorkCC(timeWorkCC1)
                    npdOperatingTimeCC.Value = timeWorkCC1
                    ShowChIndLinckNotLinckWithRele(arrRelayModul_SwitchChans(m, n).maskZon200bit)
                    ShowChCommLinkChnInd()
                End If
            Next
        Next
        ' This runs whether or not a match was found, and it runs while the flag is still True.
        chbConstWorkCC_Body_CheckedChanged()
        isSelectNewFixedChComm = False
    End Sub

    ''' <summary>
    ''' Writes the chosen type into the selected fixed channel's entry, unless the selection handler
    ''' is loading the controls. In both cases it then enables or disables the delay and time
    ''' controls to match the type.
    ''' </summary>
    Private Sub SetNewTypeFixedCC(ByVal sender As Object, ByVal e As EventArgs) Handles listboxTypeCC.SelectedIndexChanged
        If isSelectNewFixedChComm = True Then GoTo met0
        Dim strCurrentCC As String = listboxFixedCC.SelectedItem
        Dim numModulRele As Integer = 0
        Dim numReleInModulRele As Integer = 0
        Dim isFinded As Boolean = True
        If listboxFixedCC.Items.Count <= 0 Then
            GoTo met0
        End If
        getNumModulRele_NumReleOfListKK(strCurrentCC, numModulRele, numReleInModulRele)
        For i As Integer = 0 To 6 '6arrRelayModul_SwitchChan0line
            ' The entry is looked up in column relay minus one. Every row whose module number
            ' matches is updated, and whether the entry is free is not checked.
            If arrRelayModul_SwitchChans(i, numReleInModulRele - 1).numRelayModul = numModulRele Then
                'Нахожден элем.arrRelayModul_SwitchChans, соотв. выбранной в списке реле-ключю
                arrRelayModul_SwitchChans(i, numReleInModulRele - 1).codeTypeCC = listboxTypeCC.SelectedIndex
                ' List rows 5, 6 and 7 are stored as codes 6, 8 and 9. Rows 0 to 4 are stored as
                ' the row index itself.
                Select Case listboxTypeCC.SelectedIndex
                    Case 5
                        arrRelayModul_SwitchChans(i, numReleInModulRele - 1).codeTypeCC = 6
                    Case 6
                        arrRelayModul_SwitchChans(i, numReleInModulRele - 1).codeTypeCC = 8
                    Case 7
                        arrRelayModul_SwitchChans(i, numReleInModulRele - 1).codeTypeCC = 9
                End Select
            End If
        Next
' Type row 0 disables the delay, the operating time and the constant-work box. Any other row
' enables the delay and the box. The operating time is enabled only while constant work is
' unchecked.
met0:
        'вкл/откл. комп. повтор. работы к. коммут. в зав-ти от индекса mtbCodeTypeCC
        'Поправил по замечанию 09.04.13
        'Дополнительно тип режима 2 (No timing)	-	c	1	avail.
        If listboxTypeCC.SelectedIndex = 0 Then
            npdDelayOperationCC.Enabled = False
            npdOperatingTimeCC.Enabled = False
            chbConstWorkCC.Enabled = False
        Else
            If chbConstWorkCC.Checked = False Then
                npdOperatingTimeCC.Enabled = True
            End If
            npdDelayOperationCC.Enabled = True
            chbConstWorkCC.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the new delay in the first matching entry of the selected fixed channel. It does
    ''' nothing while the selection handler is loading values.
    ''' </summary>
    Private Sub SetNewDelayTripFixedCC(ByVal sender As Object, ByVal e As EventArgs) Handles npdDelayOperationCC.ValueChanged
        Dim DelayCC As Integer
        Dim strCurrentCC As String = listboxFixedCC.SelectedItem
        If isSelectNewFixedChComm = True Then Exit Sub
        DelayCC = Convert.ToInt32(npdDelayOperationCC.Value)
        Dim numModulRele As Integer = 0
        Dim numReleInModulRele As Integer = 0
        If listboxFixedCC.Items.Count > 0 Then
            getNumModulRele_NumReleOfListKK(strCurrentCC, numModulRele, numReleInModulRele)
            For i As Integer = 0 To 6 '6arrRelayModul_SwitchChan0line
                If arrRelayModul_SwitchChans(i, numReleInModulRele - 1).numRelayModul = numModulRele Then
                    'Нахожден элем.arrRelayModul_SwitchChans, соотв. выбранной в списке реле-ключю
                    arrRelayModul_SwitchChans(i, numReleInModulRele - 1).delayTripCC = DelayCC
                    Exit Sub
                End If
            Next
        End If
        ' This is reached only when the fixed list is empty or no row matches. Any operating time
        ' from 1 to 60000 then unchecks constant work.
        If npdOperatingTimeCC.Value >= 1 And _
            npdOperatingTimeCC.Value <= 60000 Then _
            chbConstWorkCC.Checked = False
    End Sub

    ''' <summary>
    ''' Stores the new operating time in every row that matches the selected channel, again skipping
    ''' while values are being loaded.
    ''' </summary>
    Private Sub SetNewOperatingTimeFixedCC(ByVal sender As Object, ByVal e As EventArgs) Handles npdOperatingTimeCC.ValueChanged
        Dim OperatingTimeCC As Integer
        If isSelectNewFixedChComm = True Then Exit Sub
        OperatingTimeCC = Convert.ToInt32(npdOperatingTimeCC.Value)
        Dim strCurrentCC As String = listboxFixedCC.SelectedItem
        Dim numModulRele As Integer = 0
        Dim numReleInModulRele As Integer = 0
        If listboxFixedCC.Items.Count > 0 Then
            getNumModulRele_NumReleOfListKK(strCurrentCC, numModulRele, numReleInModulRele)
            For i As Integer = 0 To 6 '6arrRelayModul_SwitchChan0line
                If arrRelayModul_SwitchChans(i, numReleInModulRele - 1).numRelayModul = numModulRele Then
                    'Нахожден элем.arrRelayModul_SwitchChans, соотв. выбранной в списке реле-ключю
                    arrRelayModul_SwitchChans(i, numReleInModulRele - 1).timeWorkCC = OperatingTimeCC

                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads the mask for the selected fixed channel through GetMaskaChComm_OfFixedChComm. It then
    ''' stores that mask in every row whose module number matches in that relay's column.
    ''' </summary>
    Private Sub SetNewMaskaForCC(ByVal sender As Object, ByVal e As EventArgs)
        If isSelectNewFixedChComm = True Then Exit Sub
        Dim strCurrentCC As String = listboxFixedCC.SelectedItem
        Dim maskZon200bit As String = ""
        Dim numModulRele As Integer = 0
        Dim numReleInModulRele As Integer = 0
        Dim typeChComm_ As String = ""
        If listboxFixedCC.Items.Count > 0 Then
            GetMaskaChComm_OfFixedChComm(strCurrentCC, maskZon200bit, typeChComm_)
            getNumModulRele_NumReleOfListKK(strCurrentCC, numModulRele, numReleInModulRele)
            For i As Integer = 0 To 6 '6arrRelayModul_SwitchChans0line
                If arrRelayModul_SwitchChans(i, numReleInModulRele - 1).numRelayModul = numModulRele Then
                    'Нахожден элем.arrRelayModul_SwitchChans, соотв. выбранной в списке реле-ключю
                    arrRelayModul_SwitchChans(i, numReleInModulRele - 1).maskZon200bit = maskZon200bit

                End If
            Next
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Overwrites all parameters and the free flag of every entry that matches the module in column
    ''' relay minus one. Callers pass the name as "module,relay".
    ''' </summary>
    Private Sub setNewVal_arrRelayModul_SwitchChans(ByVal nameReleCommut As String, _
                                                    ByVal newTypCC As Integer, _
                                                    ByVal newDelayTrippCC As Integer, _
                                                    ByVal newTimeWorkCC As Integer, _
                                                    ByVal newMaska As String, _
                                                    ByVal isFreeCC As Boolean)
        Dim blocNumbRele As Integer = 0
        Dim releNumbRele As Integer = 0
        getNumModulRele_NumReleOfListKK(nameReleCommut, blocNumbRele, releNumbRele)

        For i As Integer = 0 To 6 '0line_arrRelayModul_SwitchChan6line
            If arrRelayModul_SwitchChans(i, releNumbRele - 1).numRelayModul = blocNumbRele Then
                arrRelayModul_SwitchChans(i, releNumbRele - 1).codeTypeCC = newTypCC
                arrRelayModul_SwitchChans(i, releNumbRele - 1).delayTripCC = newDelayTrippCC
                arrRelayModul_SwitchChans(i, releNumbRele - 1).timeWorkCC = newTimeWorkCC
                arrRelayModul_SwitchChans(i, releNumbRele - 1).maskZon200bit = newMaska
                arrRelayModul_SwitchChans(i, releNumbRele - 1).isFree = isFreeCC
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds configDateDevice.sectionChCommut from the table. It first clears all 20 slots. It
    ''' then stores the current control values in the selected fixed channel's entry, and finally
    ''' copies each occupied entry into the next slot.
    ''' </summary>
    Private Sub TransfFromTempArrToConfigDateDevice()
        Dim numOwnLineConfigDateDevice As Integer = 0

        'Очистка массива arrRelayModul_SwitchChans.sectionChCommut
        For i As Integer = 0 To 19
            configDateDevice.sectionChCommut(i).numRelayModul = 0
            configDateDevice.sectionChCommut(i).numRelayInRelayModul = 0
            configDateDevice.sectionChCommut(i).codeTypeCC = 0
            configDateDevice.sectionChCommut(i).delayTripCC = 0
            configDateDevice.sectionChCommut(i).timeWorkCC = 0
            configDateDevice.sectionChCommut(i).isConstTimeWorkCC = False
            configDateDevice.sectionChCommut(i).maskZon200bit = emptyMaska
        Next

        'Учитываем возможные изм. последнего выбранного в списке элемента arrRelayModul_SwitchChans[][]
        If listboxFixedCC.Items.Count > 0 Then
            Dim strCurrntFixedChComm As String = listboxFixedCC.SelectedItem
            ' With no selection, the first fixed channel's values are the ones taken from the
            ' controls.
            If strCurrntFixedChComm Is Nothing Then 'Если нет текущего выбора - выбер первого элемента
                strCurrntFixedChComm = listboxFixedCC.Items.Item(0)
            End If
            Dim numModulRele As Integer = 0, ReleModulNum As Integer = 0
            getNumModulRele_NumReleOfListKK(strCurrntFixedChComm, numModulRele, ReleModulNum)
            ' For a Boolean Tag, this block runs only when the Tag is False. It is skipped when
            ' the Tag is Nothing.
            If Not tabRele.Tag And tabRele.Tag Is Nothing = False Then
                ' Leaving here also skips the packing loop, so all 20 slots stay cleared.
                If ReleModulNum <= 0 Then Exit Sub
                'Изменения параметров последнего выбранного в списке
                For i As Integer = 0 To 6 '0line_arrRelayModul_SwitchChan6line
                    If arrRelayModul_SwitchChans(i, ReleModulNum - 1).numRelayModul = numModulRele Then
                        ' Uses the same row-to-code mapping as SetNewTypeFixedCC: rows 5, 6 and 7
                        ' become codes 6, 8 and 9.
                        Select Case listboxTypeCC.SelectedIndex
                            Case 5
                                arrRelayModul_SwitchChans(i, ReleModulNum - 1).codeTypeCC = 6
                            Case 6
                                arrRelayModul_SwitchChans(i, ReleModulNum - 1).codeTypeCC = 8
                            Case 7
                                arrRelayModul_SwitchChans(i, ReleModulNum - 1).codeTypeCC = 9
                            Case Else
                                arrRelayModul_SwitchChans(i, ReleModulNum - 1).codeTypeCC = listboxTypeCC.SelectedIndex
                        End Select
                        arrRelayModul_SwitchChans(i, ReleModulNum - 1).delayTripCC = Convert.ToInt32(npdDelayOperationCC.Value)
                        ' An entry marked as constant work stores 0 as its operating time instead
                        ' of the spinner's value.
                        If arrRelayModul_SwitchChans(i, ReleModulNum - 1).isConstTimeWorkCC = True Then
                            arrRelayModul_SwitchChans(i, ReleModulNum - 1).timeWorkCC = 0
                        Else
                            arrRelayModul_SwitchChans(i, ReleModulNum - 1).timeWorkCC = Convert.ToInt32(npdOperatingTimeCC.Value)
                        End If
                        Exit For
                    End If
                Next
            End If
        End If

        ' Occupied entries are packed row by row, with no gaps between slots. For example, if only
        ' (0,1) and (2,3) are occupied, they fill slots 0 and 1, and slots 2 to 19 stay cleared.
        For i As Integer = 0 To 6
            For j As Integer = 0 To 3
                If arrRelayModul_SwitchChans(i, j).isFree = False Then
                    configDateDevice.sectionChCommut(numOwnLineConfigDateDevice).numRelayModul = arrRelayModul_SwitchChans(i, j).numRelayModul
                    configDateDevice.sectionChCommut(numOwnLineConfigDateDevice).numRelayInRelayModul = arrRelayModul_SwitchChans(i, j).numRelayInRelayModul
                    configDateDevice.sectionChCommut(numOwnLineConfigDateDevice).codeTypeCC = arrRelayModul_SwitchChans(i, j).codeTypeCC
                    configDateDevice.sectionChCommut(numOwnLineConfigDateDevice).delayTripCC = arrRelayModul_SwitchChans(i, j).delayTripCC
                    configDateDevice.sectionChCommut(numOwnLineConfigDateDevice).timeWorkCC = arrRelayModul_SwitchChans(i, j).timeWorkCC
                    configDateDevice.sectionChCommut(numOwnLineConfigDateDevice).maskZon200bit = arrRelayModul_SwitchChans(i, j).maskZon200bit
                    numOwnLineConfigDateDevice = numOwnLineConfigDateDevice + 1
                    ' There are only 20 slots, so any occupied entries beyond the twentieth are
                    ' dropped.
                    If numOwnLineConfigDateDevice = 20 Then
                        Exit Sub
                    End If
                End If
            Next j
        Next i
    End Sub

    ''' <summary>
    ''' Recolours the 200 channel indicators. Every indicator is reset first, then each one that
    ''' IsDevLinckPoo reports as linked in the trimmed mask is marked as selected.
    ''' </summary>
    Public Sub ShowChIndLinckNotLinckWithChComm(ByVal mask As String)
        Dim maskTemp As String = "" ' Дублик -lc- param.mask
        For i As Integer = 0 To 199
            ColorChnIndLinkChComm(i) = colorOff
            ISChnIndLinkChComm(i) = False
        Next
        For i As Integer = 0 To 199
            If IsDevLinckPoo(i, Trim(mask)) = True Then
                ColorChnIndLinkChComm(i) = colorSelChnIndOfKeys
                ISChnIndLinkChComm(i) = True
            Else
                ColorChnIndLinkChComm(i) = colorOff
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the stored mask and type code for a "module,relay" string. A relay number outside 1
    ''' to 4 leaves the mask empty and typeChComm_ unchanged. The integer code is converted to a
    ''' string on assignment.
    ''' </summary>
    Public Sub GetMaskaChComm_OfFixedChComm(ByVal strFixedChComm As String, _
                                             ByRef maskChComm As String, _
                                             ByRef typeChComm_ As String)
        Dim numModulRele As Integer = 0, numRele As Integer = 0
        Dim codeType As Integer = 0, delayTrip As Integer = 0, timeWork As Integer = 0
        getNumModulRele_NumReleOfListKK(strFixedChComm, numModulRele, numRele)
        maskChComm = ""
        If numRele >= 1 And numRele <= 4 Then
            GetParametrsChComm_OfNumBlokRel_NumRel(numModulRele, numRele, codeType, delayTrip, timeWork, maskChComm)
            typeChComm_ = codeType
        End If
    End Sub

    ''' <summary>
    ''' Finds the first row whose module number in column 0 matches, then reads the relay's column
    ''' in that row. If no row matches, the output arguments keep the values they came in with.
    ''' Callers keep numChCommutRele within 1 to 4.
    ''' </summary>
    Public Sub GetParametrsChComm_OfNumBlokRel_NumRel(ByVal numBlockRele As Integer, ByVal numChCommutRele As Integer, _
                                                      ByRef typeChComm As Integer, ByRef delayTripChComm As Integer, _
                                                      ByRef timeWorkChComm As Integer, ByRef maskChComm As String)
        For i As Integer = 0 To 6
            If arrRelayModul_SwitchChans(i, 0).numRelayModul = numBlockRele Then
                typeChComm = arrRelayModul_SwitchChans(i, numChCommutRele - 1).codeTypeCC
                delayTripChComm = arrRelayModul_SwitchChans(i, numChCommutRele - 1).delayTripCC
                timeWorkChComm = arrRelayModul_SwitchChans(i, numChCommutRele - 1).timeWorkCC
                maskChComm = arrRelayModul_SwitchChans(i, numChCommutRele - 1).maskZon200bit
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' This is a second handler on the fixed list's selection change. It highlights the indicators
    ''' linked to the selected channel's mask, but only when that mask is not empty.
    ''' ShowChCommLinkChnInd still runs when the list is empty or the mask is empty.
    ''' </summary>
    Private Sub ListChComm_SeldIndxChang(ByVal sender As Object, ByVal e As EventArgs) Handles listboxFixedCC.SelectedIndexChanged
        Dim strСurrentFixedChComm As String = listboxFixedCC.SelectedItem
        Dim maskСurrentFixedChComm As String = "" 'Маска текущей (фиксированной) цепи коммутации
        Dim typeChComm_ As String = ""
        If listboxFixedCC.Items.Count > 0 Then
            GetMaskaChComm_OfFixedChComm(strСurrentFixedChComm, maskСurrentFixedChComm, typeChComm_)
            If maskСurrentFixedChComm <> "" Then ShowChIndLinckNotLinckWithChComm(maskСurrentFixedChComm)
        End If
        ShowChCommLinkChnInd()
    End Sub
End Class
