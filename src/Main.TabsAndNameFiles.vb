' Enables or disables per-channel controls on the key and relay tabs from each indication
' channel's configured device address and zone. It also loads key holders' names from Name_TM.txt,
' clears all keys after two confirmations, and stores work-time settings for a selected relay
' output. Channels are split over four panels: 1–50 in the main panel, then 51–100, 101–150 and
' 151 to maxNumChanlIndc, and each additional panel is walked only while AddPanel1..3 is enabled.
' Reading goes ReadAllInfoKeysFileDev → ParseReadLine → SaveReadPar_FIOAndKey, which matches names
' by numKey, so sectionTM must already hold key numbers for names to land.
Option Strict Off
Option Explicit On

Imports System.IO.StreamReader
Imports System.IO
Imports System.Text
Imports conf_Mitavik_KP.PrjConstants


Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables each key-tab channel control only when the channel has a non-blank device address
    ''' and a zone other than "Z00". Channel numbers are 1-based while sectionChInd is 0-based, so
    ''' channel 51 looks up control "CI_51" inside AddPanelForKeys1 and tests sectionChInd(50).
    ''' </summary>
    Private Sub tabKey_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The same variable is reused on every pass; each field is overwritten before it is read,
        ' so nothing carries over between channels.
        Dim channel As typeSelChannel

        For i = 1 To 50
            channel.channelName = "CI_" & i.ToString
            channel.channelNum = i
            channel.channelObj = tabKey.Controls("MainPanelForKeys")
            ' Two-step lookup: first the container panel by name, then the channel control inside
            ' it by key. Both names must exist, and `enabled` is reached through late binding,
            ' which Option Strict Off allows.
            channel.channelObj = channel.channelObj.Controls(channel.channelName)
            ' VB's Or evaluates both operands, and both index sectionChInd with the same 0-based
            ' value.
            If Trim(configDateDevice.sectionChInd(channel.channelNum - 1).adrDev) = "" _
            Or configDateDevice.sectionChInd(i - 1).adrZone = "Z00" Then 'адрес кк неопределен , то и реле вкл/откл тоже нельзя
                channel.channelObj.enabled = False
            Else
                channel.channelObj.enabled = True
            End If
        Next i

        ' A disabled additional panel is skipped entirely, so its controls keep whatever Enabled
        ' state they already had.
        If AddPanel1.Enabled Then
            For i = 51 To 100
                channel.channelName = "CI_" & i.ToString
                channel.channelNum = i
                channel.channelObj = tabKey.Controls("AddPanelForKeys1")
                channel.channelObj = channel.channelObj.Controls(channel.channelName)
                If Trim(configDateDevice.sectionChInd(channel.channelNum - 1).adrDev) = "" _
                Or configDateDevice.sectionChInd(i - 1).adrZone = "Z00" Then 'адрес кк неопределен , то и реле вкл/откл тоже нельзя
                    channel.channelObj.enabled = False
                Else
                    channel.channelObj.enabled = True
                End If
            Next i
        End If

        If AddPanel2.Enabled Then
            For i = 101 To 150
                channel.channelName = "CI_" & i.ToString 'высвечиваем название кк в табе Кл 
                channel.channelNum = i
                channel.channelObj = tabKey.Controls("AddPanelForKeys2") 'обращение к дочерней панели
                channel.channelObj = channel.channelObj.Controls(channel.channelName)

                If Trim(configDateDevice.sectionChInd(channel.channelNum - 1).adrDev) = "" _
                Or configDateDevice.sectionChInd(i - 1).adrZone = "Z00" Then 'адрес кк неопределен , то и реле вкл/откл тоже нельзя
                    channel.channelObj.enabled = False
                Else
                    channel.channelObj.enabled = True
                End If
            Next i
        End If

        If AddPanel3.Enabled Then
            ' The upper bound is maxNumChanlIndc; if it is below 151 the body never runs.
            For i = 151 To maxNumChanlIndc
                channel.channelName = "CI_" & i.ToString 'высвечиваем название кк в табе Кл 
                channel.channelNum = i
                channel.channelObj = tabKey.Controls("AddPanelForKeys3") 'обращение к дочерней панели
                channel.channelObj = channel.channelObj.Controls(channel.channelName)

                If Trim(configDateDevice.sectionChInd(channel.channelNum - 1).adrDev) = "" _
                Or configDateDevice.sectionChInd(i - 1).adrZone = "Z00" Then 'адрес кк неопределен , то и реле вкл/откл тоже нельзя
                    channel.channelObj.enabled = False
                Else
                    channel.channelObj.enabled = True
                End If
            Next i
        End If

    End Sub

    '-------------------------------------------------------------------------------------------
    ' Процедура заполняет конфигурационную форму закладки ПДУ ПДК свойствами существующих КК. 
    '-------------------------------------------------------------------------------------------
    Private Sub tabRele_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabRele.Enter
        ' Same four-panel walk as tabKey_Enter, but for the relay tab. Here controls are named
        ' "CI_<n>_" with a trailing underscore and live in MainPanelForCC and AddPanelForCC1..3.
        ' Only the device address decides, so a channel in zone "Z00" is still enabled here.
        Dim channel As typeSelChannel

        For i = 1 To 50
            channel.channelName = "CI_" & i.ToString & "_" 'высвечиваем название кк в табе ПДУ-ПДК
            channel.channelNum = i
            channel.channelObj = tabRele.Controls("MainPanelForCC") 'обращение к дочерней панели
            channel.channelObj = channel.channelObj.Controls(channel.channelName)

            If Trim(configDateDevice.sectionChInd(channel.channelNum - 1).adrDev) = "" Then 'адрес кк неопределен , то и реле вкл/откл тоже нельзя
                channel.channelObj.enabled = False
            Else
                channel.channelObj.enabled = True
            End If
        Next i

        If AddPanel1.Enabled Then
            For i = 51 To 100
                channel.channelName = "CI_" & i.ToString & "_"
                channel.channelNum = i
                channel.channelObj = tabRele.Controls("AddPanelForCC1")
                channel.channelObj = channel.channelObj.Controls(channel.channelName)

                If Trim(configDateDevice.sectionChInd(channel.channelNum - 1).adrDev) = "" Then 'адрес кк неопределен , то и реле вкл/откл тоже нельзя
                    channel.channelObj.enabled = False
                Else
                    channel.channelObj.enabled = True
                End If
            Next i
        End If

        If AddPanel2.Enabled Then
            For i = 101 To 150
                channel.channelName = "CI_" & i.ToString & "_" 'высвечиваем название кк в табе ПДУ-ПДК
                channel.channelNum = i
                channel.channelObj = tabRele.Controls("AddPanelForCC2") 'обращение к дочерней панели
                channel.channelObj = channel.channelObj.Controls(channel.channelName)

                If Trim(configDateDevice.sectionChInd(channel.channelNum - 1).adrDev) = "" Then 'адрес кк неопределен , то и реле вкл/откл тоже нельзя
                    channel.channelObj.enabled = False
                Else
                    channel.channelObj.enabled = True
                End If
            Next i
        End If

        If AddPanel3.Enabled Then
            For i = 151 To maxNumChanlIndc
                channel.channelName = "CI_" & i.ToString & "_" 'высвечиваем название кк в табе ПДУ-ПДК
                channel.channelNum = i
                channel.channelObj = tabRele.Controls("AddPanelForCC3") 'обращение к дочерней панели
                channel.channelObj = channel.channelObj.Controls(channel.channelName)

                If Trim(configDateDevice.sectionChInd(channel.channelNum - 1).adrDev) = "" Then 'адрес кк неопределен , то и реле вкл/откл тоже нельзя
                    channel.channelObj.enabled = False
                Else
                    channel.channelObj.enabled = True
                End If
            Next i
        End If

    End Sub
    '-------------------------------------------------------------------------------------------------------------------------------
    ' Процедура запрещает/разрешает (блокирует) кнопку связи кк с зоной в дочерней панели, в зависимости от состояния adrDzone
    ' кк из секции ‘Номер кол-ва каналов (кк) индикации’.
    '--------------------------------------------------------------------------------------------------------------------------------
    Private Function isAllChnIndFree() As Boolean
        ' Returns True only when no channel from 1 to maxNumChanlIndc has a non-blank adrDev. The
        ' first addressed channel enables showLinkChIndWithDevZone and stops the scan with False.
        ' Otherwise the button is disabled after the full scan.
        Dim channel As typeSelChannel

        For i = 1 To maxNumChanlIndc
            ' These names carry no underscore, unlike the "CI_<n>" and "CI_<n>_" controls on the
            ' key and relay tabs.
            channel.channelName = "CI" & i.ToString
            channel.channelNum = i

            ' Select Case takes the first matching branch, so channel 100, which fits both 51 To
            ' 100 and 100 To 150, resolves to AddPanel1, and 101–150 go to AddPanel2.
            Select Case i
                Case 1 To 50
                    channel.channelObj = tabCtrlConf.Controls("mainAddPanel")
                Case 51 To 100
                    channel.channelObj = tabCtrlConf.Controls("AddPanel1")
                Case 100 To 150
                    channel.channelObj = tabCtrlConf.Controls("AddPanel2")
                Case 151 To maxNumChanlIndc
                    channel.channelObj = tabCtrlConf.Controls("AddPanel3")
            End Select

            channel.channelObj = channel.channelObj.Controls(channel.channelName)

            If (Trim(configDateDevice.sectionChInd(channel.channelNum - 1).adrDev)) <> "" Then
                showLinkChIndWithDevZone.Enabled = True
                Return False
            End If
        Next i

        showLinkChIndWithDevZone.Enabled = False 'свободных кк нет - изменять нечего
        Return True
    End Function

    Private Sub listAddrDevLink_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' SelectedIndex is -1 when nothing is selected, so the unlink button is usable only while
        ' a linked address is selected.
        If listAddrDevLink.SelectedIndex >= 0 Then
            btnUnlinkPOO.Enabled = True
        Else
            btnUnlinkPOO.Enabled = False
        End If
    End Sub

    Private Sub listAddrDevUnlink_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Mirror of the handler above: the link button follows the selection in the unlinked list.
        If listAddrDevUnlink.SelectedIndex >= 0 Then
            btnLinkPOO.Enabled = True
        Else
            btnLinkPOO.Enabled = False
        End If
    End Sub

    Private Sub listboxFixedCC_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listboxFixedCC.SelectedValueChanged
        ' Depends on the item count, not on the selection, so the type list stays enabled after
        ' the selection clears as long as any item remains.
        If listboxFixedCC.Items.Count > 0 Then
            listboxTypeCC.Enabled = True
        Else
            listboxTypeCC.Enabled = False
        End If
    End Sub


    '-------------------------------------------------------------------------------
    'При нажатии на кнопку "Удалить ключ" - все ключи удаляются (зачищаются данные
    'о ключах в переменной-области памяти)
    '-------------------------------------------------------------------------------
    Private Sub btnDelAllKeys_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelAllKeys.Click
        ' Two Yes/No prompts in a row; answering No to either leaves all key data untouched.
        If (MsgBox(" Удалить все ключи? Внимание! После удаления ключей, их нельзя будет восстановить! ", MsgBoxStyle.YesNo, "")) = MsgBoxResult.No Then
            Exit Sub
        End If
        If (MsgBox(" Внимание! Вы уверены, что хотите, удалить все ключи? После удаления ключей, их нельзя будет восстановить! ", MsgBoxStyle.YesNo, "")) = MsgBoxResult.No Then
            Exit Sub
        End If

        ' arrKeysMask is indexed with the same i, so it must be at least as long as sectionTM.
        ' numKey becomes -1 rather than 0, which keeps cleared slots apart from the 0 that
        ' SaveReadPar_FIOAndKey falls back to on a non-numeric key.
        For i = 0 To configDateDevice.sectionTM.Length - 1
            configDateDevice.sectionTM(i).maskZon200bit = ""
            configDateDevice.sectionTM(i).keyID = ""
            configDateDevice.sectionTM(i).numKey = -1
            configDateDevice.sectionTM(i).FIO = ""
            arrKeysMask(i) = ""
        Next

        listKey.Items.Clear()
        listKeyOfChnInd.Items.Clear()
        ' The UI lists are emptied after the data so that ClearTabKeys and the lists reflect an
        ' empty key table.
        ClearTabKeys()
    End Sub


    Private Function ReadAllInfoKeysFileDev(ByVal pathToFConf As String) As Boolean
        Dim isOpenedFile As Boolean = False
        Dim nLines As Integer = 0
        Dim pathSys As String
        Dim nameCurParam As String = ""
        Dim nameCurTable As Boolean = False
        Dim isContinueReading As Boolean = False

        pathSys = ""
        ' The device path is preferred; pathToFConf is only a fallback when no device path is
        ' available.
        pathSys = GetPathToDeviceVSPKGSM()

        ' Without a device path, pathToFConf is used only if Name_TM.txt already exists there;
        ' otherwise the function returns False without any message.
        If pathSys = "" Then
            If File.Exists(pathToFConf + "Name_TM.txt") = False Then
                isOpenedFile = False
                Return isOpenedFile
            Else
                pathSys = pathToFConf
            End If
        End If
        OpenFileDialog1.InitialDirectory = pathSys
        ' The file name is built by plain concatenation, so the directory must end with a
        ' separator, for example "D:\conf\" gives "D:\conf\Name_TM.txt".
        OpenFileDialog1.FileName = OpenFileDialog1.InitialDirectory + "Name_TM.txt"

        Try


            ' Code page 1251 is used because the header marker compared below contains Cyrillic
            ' text; a different encoding would keep the marker from matching.
            Using sr As New StreamReader(OpenFileDialog1.FileName, Encoding.GetEncoding(1251))

                isOpenedFile = True
                Dim curLine As String = ""

                ' This loop ends only through Exit Do on the header line or Exit Function at end
                ' of file. The latter returns the Boolean default, False.
                Do
                    curLine = sr.ReadLine() 'ищем секцию расположения на диске конфигурационного файла
                    nLines = nLines + 1
                    If (curLine Is Nothing) Then 'ошибка формата конфигурационного файла
                        MsgBox(" Внимание! Неверный формат входного файла (Name_TM.txt) !", MsgBoxStyle.Exclamation, "")
                        Exit Function
                    End If
                    If Trim(curLine) = "***TMX(номер ключа)=ФИО(20 символов)***" = True Then
                        Exit Do
                    End If
                Loop While (1)

                ' The condition never turns False by itself, because a Nothing line is caught
                ' inside and ends the function through Return True.
                Do While (curLine IsNot Nothing)

                    curLine = sr.ReadLine()
                    ' With =, VB treats Nothing and "" as equal, so both end of file and the first
                    ' blank line finish reading with True. Lines after a blank line are never
                    ' read.
                    If (curLine = vbNullString) Then 'защита от неверного формата конфиг. файла
                        Return True
                    End If
                    nLines = nLines + 1

                    Dim nameParam As String = ""
                    Dim valueParam As String = ""
                    ParseReadLine(Trim(curLine), nameParam, valueParam)
                    ' The result of SaveReadPar_FIOAndKey is ignored, so an unknown parameter only
                    ' shows a message and reading continues.
                    SaveReadPar_FIOAndKey(nameParam, valueParam)
                Loop

            End Using
        Catch inputErr As FileNotFoundException
            ' This handler must stay before the IOException one: FileNotFoundException derives
            ' from IOException, and VB runs the first matching Catch.
            If isOpenedFile Then
                MsgBox(" Внимание! Файл, содержащий дополнительные данные о ключах и хранящийся в приборе, " & _
                        "не найден, поврежден и/или не может быть открыт.", MsgBoxStyle.Critical, "")
            End If
            Return False
        Catch err As IOException
            ' Any other I/O error shows the full exception text and reports failure.
            MsgBox((err.ToString()))
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Stores one name from a "TM&lt;n&gt;" line. The first two characters pick the table and
    ''' characters 3–5 give the key number. For example, "TM12" gives Mid "12", so 12, and the first
    ''' sectionTM entry with numKey 12 gets FIO set to the value. With no match nothing is stored
    ''' and 0 is still returned.
    ''' </summary>
    Private Function SaveReadPar_FIOAndKey(ByVal nameParam As String, ByVal valueParam1 As String) As Integer
        Dim nameCurTable As String = ""
        Dim numKey As Integer = 0

        Try
            ' Option Strict Off converts the text to Integer implicitly. Non-numeric text throws
            ' and falls back to 0, and only three characters are read, so "TM1234" yields 123.
            numKey = Mid(Trim(nameParam), 3, 3)
        Catch
            numKey = 0
        End Try

        Try
            nameCurTable = Mid(Trim(nameParam), 1, 2)
            Select Case nameCurTable
                Case "TM"
                    For i = 0 To configDateDevice.sectionTM.Length - 1
                        If numKey = configDateDevice.sectionTM(i).numKey Then
                            ' Mid from 1 over the full length copies the whole value. A Nothing
                            ' value throws on .Length and is handled by the catch below, which
                            ' still leads to a return of 0.
                            configDateDevice.sectionTM(i).FIO = Mid(valueParam1, 1, valueParam1.Length)
                            Exit For
                        End If
                    Next
                Case Else
                    MsgBox(" Внимание! Параметр " & nameParam & " 'заголовка конфигурационного файла', не является " & _
                           "зарегистрированным, описание его отсутствует в конфигурационном файле!!!", MsgBoxStyle.Exclamation)
                    ' Only an unknown prefix returns -1; errors caught below fall through to 0.
                    Return -1
            End Select

        Catch error1 As Exception
            MsgBox(error1.ToString())
            MsgBox(" Внимание! Ошибка при обработки данных 'заголовка конфигурационного файла'. Возможная причина: недопустимые " & _
                   "символы в значении, длинна данных мала!)", MsgBoxStyle.Exclamation)
        End Try

        Return 0
    End Function

    ''' <summary>
    ''' Same pattern for device names: "D&lt;n&gt;" with the number in characters 2–4, so "D7" sets
    ''' sectionConctDevice(6).name. A number of 0, or one above the array length, matches no i and
    ''' stores nothing.
    ''' </summary>
    Private Function SaveReadPar_NameDevice(ByVal nameParam As String, ByVal valueParam1 As String) As Integer
        Dim nameCurTable As String = ""
        Dim numXXX, i As Integer

        numXXX = 0

        'Начинаем преобразование текущей строки - row в тип параметра, его номер и значение
        Try
            numXXX = Mid(Trim(nameParam), 2, 3)
        Catch
            numXXX = 0
        End Try

        Try
            nameCurTable = Mid(Trim(nameParam), 1, 1)
            Select Case nameCurTable
                Case "D"
                    ' The search amounts to a range-checked direct write at index numXXX - 1.
                    For i = 1 To configDateDevice.sectionConctDevice.Length
                        If numXXX = i Then
                            configDateDevice.sectionConctDevice(i - 1).name = Mid(valueParam1, 1, valueParam1.Length)
                            Exit For
                        End If
                    Next
                Case Else
                    MsgBox(" Внимание! Параметр " & nameParam & " 'заголовка конфигурационного файла', не является " & _
                           "зарегистрированным, описание его отсутствует в конфигурационном файле!!!", MsgBoxStyle.Exclamation)
                    Return -1
            End Select

        Catch error1 As Exception
            MsgBox(error1.ToString())
            MsgBox(" Внимание! Ошибка при обработки данных 'заголовка конфигурационного файла'. Возможная причина: недопустимые " & _
                    "символы в значении, длинна данных мала!)", MsgBoxStyle.Exclamation)
        End Try

        Return 0
    End Function


    ''' <summary>
    ''' Writes the constant or timed work setting for the relay output selected in listboxFixedCC
    ''' into every row j (0–6) of arrRelayModul_SwitchChans whose numRelayModul equals the module
    ''' number, at column numReleModule - 1. It also toggles the time controls to match, and does
    ''' nothing while the list is empty.
    ''' </summary>
    Private Sub chbConstWorkCC_Body_CheckedChanged()
        Dim addrCur As String
        Dim timeWork As Integer
        addrCur = listboxFixedCC.SelectedItem
        ' NumericUpDown.Value is Decimal; the implicit conversion to Integer rounds half to even,
        ' so 2.5 becomes 2.
        timeWork = npdOperatingTimeCC.Value
        Dim numModulRele As Integer = 0
        Dim numReleModule As Integer = 0

        If listboxFixedCC.Items.Count > 0 Then
            ' Module and relay numbers come from the selected address string. numReleModule must
            ' be at least 1 here, because column numReleModule - 1 is indexed.
            getNumModulRele_NumReleOfListKK(addrCur, numModulRele, numReleModule)
            For j = 0 To 6
                If arrRelayModul_SwitchChans(j, numReleModule - 1).numRelayModul = numModulRele Then
                    ' A type index of 0 forces constant mode whatever the checkbox says, and
                    ' constant mode stores 0 as the time so no earlier timer value stays behind.
                    If chbConstWorkCC.Checked Or (listboxTypeCC.SelectedIndex = 0) Then 'релейный выход вкл/выкл в настоящее время 
                        'выключен, а в будущем необходимо его выключить, тогда не надо вводить таймер для обратного
                        'включения
                        npdOperatingTimeCC.Enabled = False
                        lbOperatingTimeCC.Enabled = False
                        arrRelayModul_SwitchChans(j, numReleModule - 1).isConstTimeWorkCC = True
                        arrRelayModul_SwitchChans(j, numReleModule - 1).timeWorkCC = 0
                    Else
                        npdOperatingTimeCC.Enabled = True
                        lbOperatingTimeCC.Enabled = True
                        arrRelayModul_SwitchChans(j, numReleModule - 1).isConstTimeWorkCC = False
                        arrRelayModul_SwitchChans(j, numReleModule - 1).timeWorkCC = timeWork
                    End If
                End If
            Next j

        End If
    End Sub

    Const typeVctAlert_114 As Integer = 51 '51-я строка - тип вектора "УПРАВЛЕНЧОО" в массиве структур

End Class
