' Loads key-owner names and device names from text files in the device folder and lets the user
' edit them, keeping configDateDevice in step with the form's lists. Both readers find the folder
' with GetPathToDeviceVSPKGSM, skip lines up to a fixed header line, then split each later line
' with ParseReadLine and pass the name and value to a SaveReadPar_* routine that writes into
' configDateDevice. Event handlers enable channel controls, link buttons and relay-time inputs
' from the current data and list selections. The editing menus open a KeyEdit or DevicEdit dialog
' held in a form field, read its Tag as a result code, copy accepted values into the lists and
' configDateDevice, and dispose the dialog afterwards.
Imports System.IO

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Upper bound for key numbers accepted from the key editor; key number N is stored in
    ''' sectionTM(N - 1), so 256 allows indexes 0 to 255.
    ''' </summary>
    Private Const maxKey As Integer = 256

    '***************************************************************************
    Private Sub tabRele_Enter(sender As Object, e As EventArgs) Handles tabRele.Enter
        ' On entering the relay tab, each channel control named "CI_<n>_" is enabled only if
        ' channel n has a non-blank address in configDateDevice.sectionChInd. Channels 1 to 50 are
        ' always updated; each later block of 50 is updated only while its AddPanel is enabled.
        ' Otherwise the controls in that block keep their previous state. Example: channel 57 is
        ' the control "CI_57_" inside AddPanelForCC1 and reads sectionChInd(56).
        Dim selChann As typeSelChannel
        '+++++++++++++++++++++++++
        Dim i As Integer
        For i = 1 To 50
            selChann.channelName = "CI_" + i.ToString + "_"
            selChann.channelNum = i
            ' channelObj first holds the panel and is then replaced by the channel control found
            ' inside it. Channel numbers start at 1, but sectionChInd starts at 0, hence the "- 1"
            ' in the test below.
            selChann.channelObj = tabRele.Controls("MainPanelForCC")
            selChann.channelObj = selChann.channelObj.Controls(selChann.channelName)
            '+++++++++++++++++++++++
            If Trim(configDateDevice.sectionChInd(selChann.channelNum - 1).adrDev) = "" Then
                selChann.channelObj.enabled = False
            Else
                selChann.channelObj.enabled = True
            End If
        Next
        ' The enabled state of AddPanel1 decides whether channels 51 to 100 are refreshed at all.
        If AddPanel1.Enabled Then
            For i = 51 To 100
                selChann.channelName = "CI_" + i.ToString + "_"
                selChann.channelNum = i
                selChann.channelObj = tabRele.Controls("AddPanelForCC1")
                selChann.channelObj = selChann.channelObj.Controls(selChann.channelName)
                '+++++++++++++++++++++++
                If Trim(configDateDevice.sectionChInd(selChann.channelNum - 1).adrDev) = "" Then
                    selChann.channelObj.enabled = False
                Else
                    selChann.channelObj.enabled = True
                End If
            Next
        End If

        If AddPanel2.Enabled Then
            For i = 101 To 150
                selChann.channelName = "CI_" + i.ToString + "_"
                selChann.channelNum = i
                selChann.channelObj = tabRele.Controls("AddPanelForCC2")
                selChann.channelObj = selChann.channelObj.Controls(selChann.channelName)
                '+++++++++++++++++++++++
                If Trim(configDateDevice.sectionChInd(selChann.channelNum - 1).adrDev) = "" Then
                    selChann.channelObj.enabled = False
                Else
                    selChann.channelObj.enabled = True
                End If
            Next
        End If
        If AddPanel3.Enabled Then
            ' The last block ends at maxNumChanlIndc, so its size follows that constant; if the
            ' constant is 150 or less, this loop body never runs.
            For i = 151 To maxNumChanlIndc
                selChann.channelName = "CI_" + i.ToString + "_"
                selChann.channelNum = i
                selChann.channelObj = tabRele.Controls("AddPanelForCC3")
                selChann.channelObj = selChann.channelObj.Controls(selChann.channelName)
                '+++++++++++++++++++++++
                If Trim(configDateDevice.sectionChInd(selChann.channelNum - 1).adrDev) = "" Then
                    selChann.channelObj.enabled = False
                Else
                    selChann.channelObj.enabled = True
                End If
            Next
        End If

    End Sub
    '***************************************************************************
    Private Function isAllChnIndFree() As Boolean
        ' Walks channels 1 to maxNumChanlIndc and stops at the first one with a non-blank address.
        ' It returns False and enables showLinkChIndWithDevZone in that case. It returns True and
        ' disables the button only when every channel is blank, so each call also updates the
        ' button state.
        Dim selChann As typeSelChannel
        '+++++++++++++++++++++++++
        Dim i As Integer = 1
        Do
            selChann.channelName = "CI" + i.ToString()
            selChann.channelNum = i
            ' Picks the configuration panel that holds channel i. Select Case takes the first
            ' matching range, so i = 100 matches "51 To 100" and uses AddPanel1.
            Select Case i
                Case 1 To 50
                    selChann.channelObj = tabCtrlConf.Controls("mainAddPanel")
                Case 51 To 100
                    selChann.channelObj = tabCtrlConf.Controls("AddPanel1")
                Case 100 To 150
                    selChann.channelObj = tabCtrlConf.Controls("AddPanel2")
                Case 151 To maxNumChanlIndc
                    selChann.channelObj = tabCtrlConf.Controls("AddPanel3")
            End Select

            selChann.channelObj = selChann.channelObj.Controls(selChann.channelName)
            If Trim(configDateDevice.sectionChInd(selChann.channelNum - 1).adrDev) <> "" Then
                showLinkChIndWithDevZone.Enabled = True
                Return False
            End If
            ' Do...Loop While tests at the bottom, so channel 1 is always checked even if
            ' maxNumChanlIndc were below 1.
            i = i + 1
        Loop While (i <= maxNumChanlIndc)
        showLinkChIndWithDevZone.Enabled = False
        Return True
    End Function
    '********************************************************************
    Private Sub listAddrDevLink_SelectedValueChanged(sender As Object, e As EventArgs) Handles listAddrDevLink.SelectedValueChanged
        ' SelectedIndex is -1 when nothing is selected, so the unlink button is usable only while
        ' a linked address is chosen.
        If listAddrDevLink.SelectedIndex >= 0 Then
            btnUnlinkPOO.Enabled = True
        Else
            btnUnlinkPOO.Enabled = False
        End If
    End Sub
    '*****************************************************************************************************
    Private Sub listAddrDevUnlink_SelectedValueChanged(sender As Object, e As EventArgs) Handles listAddrDevUnlink.SelectedValueChanged
        ' Mirror of the handler above: the link button follows the selection in the unlinked list.
        If listAddrDevUnlink.SelectedIndex >= 0 Then
            btnLinkPOO.Enabled = True
        Else
            btnLinkPOO.Enabled = False
        End If
    End Sub
    '********************************************************************
    Private Sub listboxFixedCC_SelectedValueChanged(sender As Object, e As EventArgs) Handles listboxFixedCC.SelectedValueChanged

        ' Depends on whether the fixed list has any items, not on whether one is selected.
        If listboxFixedCC.Items.Count > 0 Then
            listboxTypeCC.Enabled = True

        Else
            listboxTypeCC.Enabled = False

        End If
    End Sub
    '********************************************************************
    Private Sub btnDelAllKeys_Click(sender As Object, e As EventArgs) Handles btnDelAllKeys.Click
        ' Two separate Yes/No confirmations are needed; answering No to either one leaves all key
        ' data untouched.
        If MsgBox(" Удалить все ключи? Внимание! После удаления ключей, их нельзя будет восстановить! ", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Sub
        If MsgBox(" Внимание! Вы уверены, что хотите, удалить все ключи? После удаления ключей, их нельзя будет восстановить! ", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Sub

        Dim i As Integer
        ' Clears every sectionTM slot: mask, key ID and owner name become blank, and numKey
        ' becomes -1. arrKeysMask is cleared by the same index, so it must be at least as long as
        ' sectionTM.
        For i = 0 To configDateDevice.sectionTM.Length - 1

            configDateDevice.sectionTM(i).maskZon200bit = ""
            configDateDevice.sectionTM(i).keyID = ""
            configDateDevice.sectionTM(i).numKey = -1
            configDateDevice.sectionTM(i).FIO = ""

            arrKeysMask(i) = ""
        Next

        ' The list boxes and the key tab are cleared as well, so the display matches the emptied
        ' data.
        Me.listKey.Items.Clear()
        Me.listKeyOfChnInd.Items.Clear()
        ClearTabKeys()
    End Sub
    '********************************************************************
    Private Function ReadAllInfoKeysFileDev(ByVal pathToFConf As String) As Boolean
        ' Reads Name_TM.txt and stores owner names (FIO) into sectionTM. The device path from
        ' GetPathToDeviceVSPKGSM is preferred. If that path is empty, pathToFConf is used, but
        ' only when Name_TM.txt already exists there; otherwise the function returns False. The
        ' folder string is joined directly to the file name, so it must end with a path separator.
        ' The function returns True after a full read. It returns False when the header line is
        ' missing or the file cannot be opened.
        Dim writeToLogFile As Boolean = False
        Dim readRet As Boolean = False
        Dim nameField As String
        Dim adResult As Integer = 0
        Dim pathToFileConf As String = ""
        Dim logFileName As String = ""
        '-------------------------------------------------------
        Dim writeErr As Boolean = False
        Dim valueField As String
        '------------------------------------------------------
        pathToFileConf = GetPathToDeviceVSPKGSM()
        If pathToFileConf = "" Then
            If (File.Exists(pathToFConf + "Name_TM.txt") = False) Then
                readRet = False
                Return readRet
            Else
                pathToFileConf = pathToFConf
            End If
        End If
        ' OpenFileDialog1 only carries the path here; the dialog is never shown in this routine.
        OpenFileDialog1.InitialDirectory = pathToFileConf
        OpenFileDialog1.FileName = OpenFileDialog1.InitialDirectory + "Name_TM.txt"
        '-----------------------------------------------------------------------------------------------------------
        Try
            ' Code page 1251 is the Windows Cyrillic encoding, so Cyrillic names in the file
            ' decode correctly.
            Using sr As New StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.GetEncoding(1251)) 'Windows - 1251 

                readRet = True
                Dim textLine As String = ""
                ' Lines are read and discarded until a trimmed line equals the header exactly. If
                ' the end of the file comes first, a message is shown and Exit Function returns
                ' the default value False.
                Do
                    textLine = sr.ReadLine()
                    adResult = adResult + 1
                    If textLine Is Nothing Then
                        MsgBox(" Внимание! Неверный формат входного файла (Name_TM.txt) !", MsgBoxStyle.Exclamation, "")
                        Exit Function
                    End If
                Loop While Trim(textLine) <> "***TMX(номер ключа)=ФИО(20 символов)***"
                '            
                Do While Not (textLine Is Nothing)
                    textLine = sr.ReadLine()
                    ' In VB, comparing a string to Nothing with "=" treats Nothing as an empty
                    ' string, so a blank line also ends reading, and any entries after a blank
                    ' line are ignored.
                    If textLine = Nothing Then Exit Do
                    adResult = adResult + 1

                    nameField = ""
                    valueField = ""
                    ' nameField and valueField are reset before each line, so values from an
                    ' earlier line are not kept if ParseReadLine does not fill them.
                    ParseReadLine(Trim(textLine), nameField, valueField)
                    ' The -1 or 0 result is discarded, so an unknown name only shows a message and
                    ' reading goes on with the next line.
                    Call SaveReadPar_FIOAndKey(nameField, valueField)
                Loop
                '(конец) ----------------------------------------------------------------------------------------------
            End Using
            '---------------------------------------------------------------------
        Catch eFNotFound As FileNotFoundException
            If readRet Then
                MsgBox(" Внимание! Файл, содержащий дополнительные данные о ключах и хранящийся в приборе, не найден, поврежден и/или не может быть открыт.", vbCritical, "")
            End If
            ' A missing file always makes the function return False, whether or not the message
            ' was shown.
            Return False
        Catch eIO As IOException
            MsgBox(eIO.ToString)
            Return False
            '----------------------------------------------------------------------
        End Try
        Return readRet
    End Function '(ReadAllLinesFileDev)
    '********************************************************************
    Private Function SaveReadPar_FIOAndKey(ByVal nameParam As String, ByVal valueParam1 As String) As Integer
        ' Handles a name of the form "TM<number>". Up to three characters starting at position 3
        ' are parsed as the key number; for example, "TM12" gives Mid = "12", so 12. The owner
        ' name is written to the first sectionTM slot whose numKey equals that number; if none
        ' matches, nothing is stored. The function returns -1 for names not starting with "TM". It
        ' returns 0 otherwise, including after an exception, where Exit Function yields the
        ' Integer default.
        Dim valueParam As String = ""
        Dim numKeyOFFIO As Integer = 0
        Try
            ' A non-numeric part, for example "TMX", makes CInt throw, and the key number falls
            ' back to 0.
            numKeyOFFIO = CInt(Mid(Trim(nameParam), 3, 3))
        Catch ey As Exception
            numKeyOFFIO = 0
        End Try
        Try
            Select Case Mid(Trim(nameParam), 1, 2)
                Case "TM"
                    For i As Integer = 0 To configDateDevice.sectionTM.Length - 1
                        If (numKeyOFFIO = configDateDevice.sectionTM(i).numKey) Then
                            ' Mid from 1 for the full length copies the whole value.
                            configDateDevice.sectionTM(i).FIO = Mid(valueParam1, 1, valueParam1.Length)
                            Exit For
                        Else
                            If (i + 1 = configDateDevice.sectionTM.Length - 1) Then 'проверка 
                            End If
                        End If
                    Next
                Case Else
                    MsgBox(" Внимание! Параметр " + nameParam + " 'заголовка конфигурационного файла', не является зарегистрированным, описание его отсутствует в конфигурационном файле!!!", MsgBoxStyle.Exclamation)
                    SaveReadPar_FIOAndKey = -1
                    Exit Function
            End Select
        Catch e As Exception
            MsgBox(e.ToString)
            MsgBox(" Внимание! Ошибка при обработки данных 'заголовка конфигурационного файла'. Возможная причина: недопустимые символы в значении, длинна данных мала!)", MsgBoxStyle.Exclamation)
            Exit Function
        End Try
        Return 0
    End Function
    '********************************************************************
    Private Function SaveReadPar_NameDevice(ByVal nameParam As String, ByVal valueParam1 As String) As Integer
        ' Same scheme as SaveReadPar_FIOAndKey but for names "D<number>": up to three characters
        ' from position 2 give the device number. For example, "D7" stores the value into
        ' sectionConctDevice(6).name. Numbers outside 1 to the array length, including 0 from a
        ' failed parse, store nothing. Unknown prefixes return -1.
        Dim valueParam As String = ""
        Dim numKeyOFFIO As Integer = 0
        Try
            numKeyOFFIO = CInt(Mid(Trim(nameParam), 2, 3))
        Catch ey As Exception
            numKeyOFFIO = 0
        End Try
        Try
            Select Case Mid(Trim(nameParam), 1, 1)
                Case "D"
                    For i As Integer = 1 To configDateDevice.sectionConctDevice.Length
                        If (numKeyOFFIO = i) Then
                            configDateDevice.sectionConctDevice(i - 1).name = Mid(valueParam1, 1, valueParam1.Length)
                            Exit For
                        Else
                            If (i + 1 = configDateDevice.sectionConctDevice.Length - 1) Then 'проверка
                            End If
                        End If
                    Next
                Case Else
                    MsgBox(" Внимание! Параметр " + nameParam + " 'заголовка конфигурационного файла', не является зарегистрированным, описание его отсутствует в конфигурационном файле!!!", MsgBoxStyle.Exclamation)
                    SaveReadPar_NameDevice = -1
                    Exit Function
            End Select
        Catch e As Exception
            MsgBox(e.ToString)
            MsgBox(" Внимание! Ошибка при обработки данных 'заголовка конфигурационного файла'. Возможная причина: недопустимые символы в значении, длинна данных мала!)", MsgBoxStyle.Exclamation)
            Exit Function
        End Try
        Return 0
    End Function
    '********************************************************************
    Private Sub chbConstWorkCC_Body_CheckedChanged()

        ' Reads the selection and the time value before checking the list, so both are taken even
        ' when the list is empty. Convert.ToInt32 rounds the Decimal Value of the spinner.
        Dim selectKItem As String = listboxFixedCC.SelectedItem

        Dim selcTimeWorkCC As Integer = Convert.ToInt32(npdOperatingTimeCC.Value)

        If listboxFixedCC.Items.Count > 0 Then
            Dim numDM As Integer = 0
            Dim numReleSwitch As Integer = 0
            ' getNumModulRele_NumReleOfListKK gives the relay module number and relay number for
            ' the selected list entry. These select the column and the module to match below.
            getNumModulRele_NumReleOfListKK(selectKItem, numDM, numReleSwitch)
            '***************************************************************************
            For i As Integer = 0 To 6
                If arrRelayModul_SwitchChans(i, numReleSwitch - 1).numRelayModul = numDM Then
                    ' "Or" evaluates both sides; choosing type index 0 forces constant mode even
                    ' when the checkbox is clear.
                    If chbConstWorkCC.Checked = True Or listboxTypeCC.SelectedIndex = 0 Then
                        npdOperatingTimeCC.Enabled = False
                        lbOperatingTimeCC.Enabled = False

                        arrRelayModul_SwitchChans(i, numReleSwitch - 1).isConstTimeWorkCC = True
                        arrRelayModul_SwitchChans(i, numReleSwitch - 1).timeWorkCC = 0
                    Else
                        npdOperatingTimeCC.Enabled = True
                        lbOperatingTimeCC.Enabled = True

                        arrRelayModul_SwitchChans(i, numReleSwitch - 1).isConstTimeWorkCC = False
                        arrRelayModul_SwitchChans(i, numReleSwitch - 1).timeWorkCC = selcTimeWorkCC
                    End If

                End If
            Next
        End If

    End Sub
    '********************************************************************
    Private Function ReadNamesDevices() As Boolean

        ' Reads device names from Name_PRIBOR.txt in the device folder into sectionConctDevice,
        ' using the same header-then-entries layout as the key file. There is no fallback folder:
        ' an empty device path exits with the default value False. A blank line also ends reading
        ' here.
        Dim nameField As String
        Dim rez As Integer = 0
        Dim pathToFileConf As String = ""
        Dim logFileName As String = ""
        '-------------------------------------------------------
        Dim writeToLogFile As Boolean = False
        Dim valueField As String
        '------------------------------------------------------
        pathToFileConf = GetPathToDeviceVSPKGSM()
        If pathToFileConf = "" Then
            Exit Function
        End If

        OpenFileDialog1.InitialDirectory = pathToFileConf
        OpenFileDialog1.FileName = OpenFileDialog1.InitialDirectory + "Name_PRIBOR.txt"
        '-----------------------------------------------------------------------------------------------------------
        Try
            Using sr As New StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.GetEncoding(1251)) 'Windows - 1251 

                Dim textLine As String = ""
                Do
                    textLine = sr.ReadLine()
                    rez = rez + 1
                    If textLine Is Nothing Then
                        MsgBox(" Внимание! Неверный формат входного файла!", MsgBoxStyle.Exclamation, "")
                        Exit Function
                    End If
                Loop While Trim(textLine) <> "***DX(номер прибора)=Наименование(20 символов)***"
                '+++++++++++++++
                Do While Not (textLine Is Nothing)
                    textLine = sr.ReadLine()
                    If textLine = Nothing Then Exit Do
                    rez = rez + 1

                    nameField = ""
                    valueField = ""
                    ParseReadLine(Trim(textLine), nameField, valueField)
                    Call SaveReadPar_NameDevice(nameField, valueField)
                Loop
                '(конец) ----------------------------------------------------------------------------------------------

            End Using
            '---------------------------------------------------------------------


        Catch eFNotFound As FileNotFoundException
            MsgBox(" Внимание! Файл конфигурации (SAVE.TXT) не найден, поврежден и/или не может быть открыт.", vbCritical, "")
            Return False
        Catch eIO As IOException
            MsgBox(eIO.ToString)
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' The body takes no event arguments, so it can also be called directly.
    ''' </summary>
    Private Sub chbConstWorkCC_CheckedChanged(sender As Object, e As EventArgs) Handles chbConstWorkCC.CheckedChanged
        chbConstWorkCC_Body_CheckedChanged()
    End Sub
    '********************************************************************
    Private Sub ChangeValue0_WorkCC(ByRef valueWorkCC As Integer)
        ' Values of 0 or less, or above maxNpdOperatingTimeCC, are treated as constant work: the
        ' caller's value and the spinner become 1, and the checkbox is checked. Example: 0 becomes
        ' 1 with the box checked; 30 (if within the maximum) goes to the spinner with the box
        ' cleared. A change to Checked raises CheckedChanged, which runs
        ' chbConstWorkCC_Body_CheckedChanged. The spinner is set first, so that routine reads the
        ' new value.
        If valueWorkCC <= 0 Or valueWorkCC > maxNpdOperatingTimeCC Then
            valueWorkCC = 1
            npdOperatingTimeCC.Value = 1
            chbConstWorkCC.Checked = True
        Else
            npdOperatingTimeCC.Value = valueWorkCC
            chbConstWorkCC.Checked = False
        End If

    End Sub
    '******************************************************************************
    '***************************Пульт Ключей*********************************
    'Задать собственника
    Private Sub ЗадатьСобственникаToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ЗадатьНаименованиеToolStripMenuItem.Click
        ' Opens the key editor and acts only on result code 4; codes 1 to 3 change nothing. For
        ' code 4 the selected listKey item is rebuilt from cells 2, 5 and 3 of row 0 of the editor
        ' grid. A key number from 1 to maxKey also updates sectionTM(number - 1).FIO; for example,
        ' key "17" updates sectionTM(16). The dialog is disposed after every outcome.
        Dim result As Integer = 1
        Dim editingRecordNum As Integer = 0
        Dim NouserOfKey As Integer = 0


        Call BtnEditKeyBody(result)
        Select Case result
            Case 1 'Ввод не прошел проверку , Отмена редактирования

            Case 2 'Ввод не прошел проверку, повторить Редактирование ключа
                '(кнопка = ToolStripMenuInputNameKey.Enter)
            Case 3 'Ввод прошел проверку

            Case 4
                editingRecordNum = listKey.SelectedIndex
                listKey.Items(editingRecordNum) = childKeyEdit.keysZone(2, 0).Value & ", " & childKeyEdit.keysZone(5, 0).Value & ", " & childKeyEdit.keysZone(3, 0).Value

                NouserOfKey = 0
                If Trim(childKeyEdit.keysZone(2, 0).Value) <> "" Then
                    ' The cell value is converted implicitly to Integer, and only after the blank
                    ' check above.
                    NouserOfKey = childKeyEdit.keysZone(2, 0).Value
                    If NouserOfKey > 0 And NouserOfKey <= maxKey Then
                        configDateDevice.sectionTM(NouserOfKey - 1).FIO = childKeyEdit.keysZone(3, 0).Value
                    End If
                End If
                '
                memListKey(editingRecordNum) = childKeyEdit.keysZone(2, 0).Value & ", " & childKeyEdit.keysZone(5, 0).Value & configDateDevice.sectionTM(editingRecordNum).maskZon200bit

        End Select
        childKeyEdit.Dispose()
    End Sub
    '    
    Private Sub BtnEditKeyBody(ByRef result As Integer)

        Dim editingRecordNum As Integer = 0
        ' The dialog is kept in the childKeyEdit field because the caller reads its grid after
        ' ShowDialog returns and then disposes it. ShowDialog blocks until the editor closes, and
        ' its Tag becomes the result code.
        childKeyEdit = New KeyEdit
        childKeyEdit.ShowDialog()
        result = childKeyEdit.Tag

    End Sub
    '****************************
    Private Sub ToolStripMenuInputNameDevice_Click(sender As Object, e As EventArgs) Handles ToolStripMenuInputNameDevice.Click
        ' Opens the device-name editor and applies changes only for result code 3. The selected
        ' list item becomes "number, type, name". For device numbers from 1 to 50,
        ' sectionConctDevice(number - 1).name is updated as well; for example, "05" becomes 5 and
        ' updates index 4.
        Dim result As Integer = 1
        Dim editingRecordNum As Integer = 0

        Call BtnEditNameDeviceBody(result)
        Select Case result
            Case 1 'Ввод не прошел проверку , Отмена редактирования

            Case 2 'Ввод не прошел проверку, повторить добавление ключа
                '(кнопка=  ToolStripMenuInputNameKey.Enter)
            Case 3 'Ввод прошел проверку
                editingRecordNum = listAdrTypDevMask.SelectedIndex
                listAdrTypDevMask.Items(editingRecordNum) = childDeviceNameEdit.mtbDeviceNum.Text + ", " + Trim(childDeviceNameEdit.mtbDeviceType.Text) + ", " + childDeviceNameEdit.tbDeviceNameEdit.Text
                Dim numDev As Integer = 0
                numDev = childDeviceNameEdit.mtbDeviceNum.Text 'id OfDevice
                If (numDev > 0) And (CInt(childDeviceNameEdit.mtbDeviceNum.Text) <= 50) Then
                    configDateDevice.sectionConctDevice(numDev - 1).name = childDeviceNameEdit.tbDeviceNameEdit.Text
                End If

        End Select
        childDeviceNameEdit.Dispose()
    End Sub
    '    
    Private Sub BtnEditNameDeviceBody(ByRef result As Integer)

        Dim editingRecordNum As Integer = 0
        ' Same pattern as BtnEditKeyBody: a new DevicEdit is kept in a field, shown modally, and
        ' its Tag is returned as the result; the caller disposes it.
        childDeviceNameEdit = New DevicEdit
        childDeviceNameEdit.ShowDialog()
        result = childDeviceNameEdit.Tag

    End Sub

End Class
