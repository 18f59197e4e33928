' Serializes the in-memory device configuration (configDateDevice) as text, either into a
' connected device's storage or into a file the user picks, and then writes two side files of
' key-holder names and unit names. WriteConfNewDev drives the sequence. It calls
' WriteConfDevToFileAndDevice, which chooses the destination, fills it through WriteConfigToStream
' and runs write-and-delete probe files. When a device path exists, WriteConfNewDev then drops
' SET-INF.TXT, waits in a modal dialog and reports the outcome. The methods share SaveFileDialog1,
' whose FileName and InitialDirectory each step reassigns, and pathToWriteFileGlobalNoNFile, which
' the write step sets and the side-file step falls back on.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Together these bound the connected-unit types for which WriteConfigToStream appends a group
    ''' number: codes 49 through 54 inclusive, except 53.
    ''' </summary>
    Private Const typeImitatorPPKP As Integer = 49
    Private Const typeVctr_116 As Integer = 54
    Private Const excludingNumTypeDevice As Integer = 53

    ''' <summary>
    ''' Returns False when the configuration write fails without a device, or when a side file hits
    ''' an I/O error. It returns True otherwise, including when the device reports a problem after
    ''' SET-INF.TXT, because that case only shows a message. exitIfDevNotConn is passed through so
    ''' the write step can quit silently with no device attached.
    ''' </summary>
    Private Function WriteConfNewDev(ByVal exitIfDevNotConn As Boolean) As Boolean

        Dim pathToDeviceVSPKGSM As String = GetPathToDeviceVSPKGSM()
        Dim result As Integer = 123
        'Проверка обнаруженного прибора !!!!!!!!!!!!!!!!!!!!!!!!!
        If cbCheckConf.Checked Then
            ' When the check box is ticked, these two calls run before anything is serialized.
            CheckReadingConf()
            ShowAllParmsConf()
        End If
        Dim noConnectToDevice As Boolean
        ' When no device is attached and this call returns False, nothing further is written.
        If Not WriteConfDevToFileAndDevice(exitIfDevNotConn, noConnectToDevice) And noConnectToDevice Then
            Return False
        End If
        ' This branch follows whenever a device path was found, whatever the configuration write
        ' returned.
        If Not noConnectToDevice Then
            ' WriteNewFile places SET-INF.TXT in the device root; its return value is replaced
            ' below by the dialog's resWork.
            result = WriteNewFile(pathToDeviceVSPKGSM, "SET-INF.TXT", "           УКАЖИТЕ ПУТЬ ДО ФАЙЛА. ", False)

            Dim WaitRestartDevice As New WaitRestartDevice
            WaitRestartDevice.WaitRestartDeviceLabel2.Text = "         Выполняется запись параметров в прибор."
            WaitRestartDevice.ShowDialog()

            ' The outcome is judged after the dialog closes. Success needs both resWork = 0 and
            ' SET-INF.TXT gone from the device root; for example, resWork 0 with the file still
            ' present still shows the error message.
            result = WaitRestartDevice.resWork
            If System.IO.File.Exists(pathToDeviceVSPKGSM & "SET-INF.TXT") Or result <> 0 Then
                MsgBox(" Внимание! Ошибка при прочтении прибором, записанной конфигурации !")
            Else
                MsgBox(" Конфигурация успешно записана в прибор! ", MsgBoxStyle.OkOnly, "")
            End If
        End If

        Dim FileName, initialDirectory, path_ As String

        initialDirectory = ""
        FileName = ""
        path_ = ""

        ' The key-name file goes to the device path; with no device, path_ is empty and falls back
        ' to the folder of the file chosen in WriteConfDevToFileAndDevice.
        FileName = "Name_TM.txt"
        SaveFileDialog1.FileName = FileName
        initialDirectory = GetPathToDeviceVSPKGSM()
        SaveFileDialog1.InitialDirectory = initialDirectory
        path_ = SaveFileDialog1.InitialDirectory

        If path_ = "" Then
            path_ = pathToWriteFileGlobalNoNFile
        End If
        Dim QuestionOnOfWriteConfFile As Boolean = False
        ' Scans all 256 key slots; one non-blank FIO is enough to write the file, and if all are
        ' blank any existing Name_TM.txt is deleted instead.
        For Addr As Integer = 0 To 255
            If Trim(configDateDevice.sectionTM(Addr).FIO) <> "" Then
                QuestionOnOfWriteConfFile = True
            End If
        Next
        If QuestionOnOfWriteConfFile Then
            ' The file is recreated empty before the StreamWriter opens it with append set to
            ' False.
            If Not System.IO.File.Exists(path_ & SaveFileDialog1.FileName) Then
                System.IO.File.Create(path_ & SaveFileDialog1.FileName).Dispose()
            Else
                System.IO.File.Delete(path_ & SaveFileDialog1.FileName)
                System.IO.File.Create(path_ & SaveFileDialog1.FileName).Dispose()
            End If

            Dim dos As System.IO.StreamWriter = Nothing
            Try
                dos = New System.IO.StreamWriter(path_ & SaveFileDialog1.FileName, False, System.Text.Encoding.GetEncoding(1251))

                dos.WriteLine("***TMX(номер ключа)=ФИО(20 символов)***")
                Dim type_index As String = ""
                ' Pads key numbers to three digits. Addr 0 gives TM001, Addr 9 gives "TM0" & "10"
                ' = TM010, Addr 98 gives TM099 and Addr 99 gives TM100.
                For Addr As Integer = 0 To 255
                    If Addr < 9 Then
                        type_index = "TM00"
                    ElseIf Addr < 99 Then
                        type_index = "TM0"
                    Else
                        type_index = "TM"
                    End If

                    If Trim(configDateDevice.sectionTM(Addr).FIO) <> "" Then
                        dos.WriteLine(type_index & CStr(Addr + 1) & "=" & configDateDevice.sectionTM(Addr).FIO)
                    End If
                Next
                dos.Close()
                ' After the names file is closed, a one-line temp.txt is written and deleted in
                ' the same folder; a failure there reaches the IOException handler and returns
                ' False.
                dos = New System.IO.StreamWriter(path_ & "temp.txt", False, System.Text.Encoding.GetEncoding(1251))
                dos.WriteLine()
                dos.Close()
                My.Computer.FileSystem.DeleteFile(path_ & "temp.txt")
            Catch exp As System.IO.FileNotFoundException
                MsgBox(" Внимание! Файл, содержащий дополнительные данные о ключах и хранящийся в приборе, не найден, поврежден и/или не может быть открыт.", MsgBoxStyle.Critical, "")
                Return False
            Catch exp As System.IO.IOException
                MsgBox(exp.ToString)
                Return False
            Finally
                ' Dispose runs on every path, including after the explicit Close in the success
                ' path, which a StreamWriter tolerates.
                If dos IsNot Nothing Then
                    dos.Dispose()
                End If
            End Try
        Else
            If System.IO.File.Exists(path_ & SaveFileDialog1.FileName) Then
                System.IO.File.Delete(path_ & SaveFileDialog1.FileName)
            End If
        End If

        FileName = "Name_PRIBOR.txt"
        QuestionOnOfWriteConfFile = False

        ' The same rule as for keys, over the 50 connected-unit slots and their names.
        For Addr As Integer = 0 To 49
            If Trim(configDateDevice.sectionConctDevice(Addr).name) <> "" Then
                QuestionOnOfWriteConfFile = True
            End If
        Next
        SaveFileDialog1.FileName = FileName
        If QuestionOnOfWriteConfFile Then
            ' path_ still comes from the key-name step, so reassigning InitialDirectory here does
            ' not change where Name_PRIBOR.txt is written.
            initialDirectory = GetPathToDeviceVSPKGSM()
            SaveFileDialog1.InitialDirectory = initialDirectory
            If Not System.IO.File.Exists(path_ & SaveFileDialog1.FileName) Then
                System.IO.File.Create(path_ & SaveFileDialog1.FileName).Dispose()
            Else
                System.IO.File.Delete(path_ & SaveFileDialog1.FileName)
                System.IO.File.Create(path_ & SaveFileDialog1.FileName).Dispose()
            End If

            Try
                Dim dos As System.IO.StreamWriter = New System.IO.StreamWriter(path_ & SaveFileDialog1.FileName, False, System.Text.Encoding.GetEncoding(1251))

                dos.WriteLine("**** Dxx (номер прибора)=Наименование подключенного блока(20 символов)****")
                Dim type_index As String = ""
                For Addr As Integer = 0 To 49
                    ' With Addr capped at 49, only the D00 and D0 prefixes occur, giving D001
                    ' through D050.
                    If Addr < 9 Then
                        type_index = "D00"
                    ElseIf Addr < 99 Then
                        type_index = "D0"
                    Else
                        type_index = "D"
                    End If

                    If Trim(configDateDevice.sectionConctDevice(Addr).name) <> "" Then
                        dos.WriteLine(type_index & CStr(Addr + 1) & "=" & configDateDevice.sectionConctDevice(Addr).name)
                    End If
                Next
                dos.Close()
                dos = New System.IO.StreamWriter(path_ & "temp.txt", False, System.Text.Encoding.GetEncoding(1251))
                dos.WriteLine()
                dos.Close()
                My.Computer.FileSystem.DeleteFile(path_ & "temp.txt")
            Catch exp As System.IO.FileNotFoundException
                MsgBox(" Внимание! Файл, содержащий дополнительные данные о ключах и хранящийся в приборе, не найден, поврежден и/или не может быть открыт.", MsgBoxStyle.Critical, "")
                Return False
            Catch exp As System.IO.IOException
                MsgBox(exp.ToString)
                Return False
            End Try
        Else
            If System.IO.File.Exists(path_ & SaveFileDialog1.FileName) Then
                System.IO.File.Delete(path_ & SaveFileDialog1.FileName)
            End If
        End If

        Return (True)
    End Function

    ''' <summary>
    ''' Writes the main configuration file and reports through noConnectToDevice whether a device
    ''' path was found. noConnectToDevice starts True and turns False only when
    ''' GetPathToDeviceVSPKGSM returns a non-empty path. With a device, the target is LOAD.TXT in
    ''' its CFG folder. Without one, the user confirms (unless exitIfDevNotConn_ is set) and then
    ''' picks a file in the save dialog.
    ''' </summary>
    Private Function WriteConfDevToFileAndDevice( _
                                                    ByVal exitIfDevNotConn_ As Boolean, _
                                                    ByRef noConnectToDevice As Boolean _
    ) As Boolean
        Dim sw As System.IO.StreamWriter = Nothing
        Dim exp As Exception
        Dim err As Boolean
        Dim nameCatalogInstall As String = ""
        Dim result As Integer
        Dim pathToDeviceVSPKGSM As String = ""

        'Проверка обнаруженного прибора !!!!!!!!!!!!!!!!!!!!!!!!!
        '***если не подключено, то пишем в файл - дальнейшие перемещения в пуске ***
        '***если подключено, то пишем в файл и прибор
        noConnectToDevice = True
        pathToDeviceVSPKGSM = GetPathToDeviceVSPKGSM()
        If pathToDeviceVSPKGSM <> "" Then
            noConnectToDevice = False
            ' The target becomes the device path & "CFG" & "\" & "LOAD.TXT", built below from
            ' these dialog properties.
            SaveFileDialog1.InitialDirectory = pathToDeviceVSPKGSM & "CFG"
        Else
            If exitIfDevNotConn_ Then
                Return False
            Else
                result = MsgBox(" Не обнаружено подключение прибора ! Продолжить?", MsgBoxStyle.YesNo, "")
                If result = vbNo Then
                    Return False
                End If
            End If
        End If

        '*******************

        SaveFileDialog1.FileName = "LOAD.TXT"
        SaveFileDialog1.Filter = "txt-файлы (*.txt)|*.txt|Все файлы (*.*)|*.*"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.Title = ""
        nameCatalogInstall = SaveFileDialog1.InitialDirectory & "\" & SaveFileDialog1.FileName

        If pathToDeviceVSPKGSM <> "" Then
            ' File.Create truncates an existing LOAD.TXT; if that fails, only a message is shown
            ' and the method continues to the write attempt.
            If Not System.IO.File.Exists(nameCatalogInstall) Then
                System.IO.File.Create(nameCatalogInstall).Dispose()
            Else
                Try
                    System.IO.File.Create(nameCatalogInstall).Dispose()
                Catch exp
                    MsgBox(" Внимание! Не удалось создать файл конфигурации файл. Проверьте соединения прибора с компьютером!")
                End Try
            End If
        End If

        If pathToDeviceVSPKGSM = "" Then
            ' Only the no-device case shows the dialog; a cancel returns False with
            ' noConnectToDevice still True, which makes the caller stop.
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then
                Return False
            End If
        End If

        ' Appends .txt when the fourth-from-last character is not a dot. "conf" becomes
        ' "conf.txt", "a.cfg" stays as it is, and names under four characters are left unchanged.
        If SaveFileDialog1.FileName.Length >= 4 Then
            If SaveFileDialog1.FileName(SaveFileDialog1.FileName.Length - 4) <> "." Then
                SaveFileDialog1.FileName = SaveFileDialog1.FileName + ".txt"
            End If
        End If

        ' Saved for WriteConfNewDev, which uses this folder for the name files when no device path
        ' exists.
        pathToWriteFileGlobalNoNFile = GetPathToFile(SaveFileDialog1.FileName)

        err = False
        Try
            If pathToDeviceVSPKGSM = "" Then
                sw = New System.IO.StreamWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.GetEncoding(1251))
            Else
                sw = New System.IO.StreamWriter(nameCatalogInstall, False, System.Text.Encoding.GetEncoding(1251))
            End If

            WriteConfigToStream(sw, configDateDevice)

            sw.Close()
            ' A plain file write finishes here, so the device probe and the later temp-file check
            ' run only when a device is attached.
            If noConnectToDevice Then
                Return True
            End If
            ' A probe file is written and deleted in the device root; any exception in this block
            ' sets err instead of propagating.
            sw = New System.IO.StreamWriter(pathToDeviceVSPKGSM & "t1e2m3p4.t5t", False, System.Text.Encoding.GetEncoding(1251))
            sw.WriteLine()
            sw.Close()
            My.Computer.FileSystem.DeleteFile(pathToDeviceVSPKGSM & "t1e2m3p4.t5t")

        Catch exp
            err = True
        End Try

        ' On failure the writer is closed if possible, and both branches show the same message and
        ' return False.
        If err Then
            Try
                sw.Close()
            Catch exp
                MsgBox(" Внимание! Не удалось записать данные в файл. Проверьте соединения прибора с компьютером!")
                Return (False)
            End Try
            MsgBox(" Внимание! Не удалось записать данные в файл. Проверьте соединения прибора с компьютером!")
            Return (False)

        End If

        Try
            ' The relative name resolves against the process's current directory, not the device
            ' or the chosen folder.
            sw = New System.IO.StreamWriter("temp.file", False, System.Text.Encoding.GetEncoding(1251))
            sw.WriteLine()
            sw.Close()
            My.Computer.FileSystem.DeleteFile("temp.file")
        Catch exp
            MsgBox(" Внимание! Проблема при создании временного рабочего файла.")
            Return (False)
        End Try

        If pathToDeviceVSPKGSM = "" Then
            MsgBox(" Конфигурация успешно записана в файл! ", MsgBoxStyle.OkOnly, "")
        End If

        Return (True)

    End Function

    ''' <summary>
    ''' Writes the configuration section by section. Each entry is a NAME=value line, and only
    ''' populated slots are written. Values are read from configDateDevice; the RS-485 step also
    ''' rewrites some of its fields.
    ''' </summary>
    Private Function WriteConfigToStream( _
                                            ByVal StreamWrt As System.IO.StreamWriter, _
                                            ByRef objCnfDatDev As configDataType _
    ) As Boolean

        Dim i As Integer = 0
        Dim typeIndex As String = ""
        Dim buf As String
        StreamWrt.WriteLine("**** Файл конфигурации системы ВЕТТА-2020 ****")
        StreamWrt.WriteLine("**** Описание основной контрольной панели ВЕТТА-2020 ****")
        StreamWrt.WriteLine("* TYPE=" & CStr(configDateDevice.head_.type))
        StreamWrt.WriteLine("* SUBTYPE=" & CStr(configDateDevice.head_.subType))
        StreamWrt.WriteLine("* SVER=" & CStr(configDateDevice.head_.sver))
        StreamWrt.WriteLine("* SREV=" & CStr(configDateDevice.head_.srev))
        StreamWrt.WriteLine("* HVER=" & CStr(configDateDevice.head_.hver))
        StreamWrt.WriteLine("* HREV=" & CStr(configDateDevice.head_.hrev))
        ' mod_id is written as stored, behind a literal 0x prefix.
        StreamWrt.WriteLine("* MOD_ID=0x" & configDateDevice.head_.mod_id)

        StreamWrt.WriteLine("**** Подключенные блоки ****")
        For i = 0 To 49

            If configDateDevice.sectionConctDevice(i).typeDev <> -1 Then
                ' Two-digit unit numbers, D01 to D50, for slots 0 to 49. Slots whose
                ' type is -1 are left out.
                If i < 9 Then
                    typeIndex = "D0"
                Else
                    typeIndex = "D"
                End If
                StreamWrt.Write(typeIndex & CStr(i + 1) & "=" & CStr(configDateDevice.sectionConctDevice(i).typeDev))

                ' The mask is left-padded with zeros to ten characters. The loop runs 10 − length
                ' times, so "1F" gains eight zeros and becomes "000000001F"; a mask of ten or more
                ' characters is unchanged.
                If configDateDevice.sectionConctDevice(i).maskForPOO <> "" Then
                    buf = ""
                    buf = configDateDevice.sectionConctDevice(i).maskForPOO
                    Dim int As Integer = buf.Length
                    For j As Integer = 9 To int Step -1
                        buf = "0" & buf
                    Next
                    StreamWrt.WriteLine("," & "0x" & buf)
                Else
                    ' With no mask, units of type 49 to 54 other than 53 get ",groupNumNotific",
                    ' for example D03=50,<group>. Other types end the line bare.
                    If (configDateDevice.sectionConctDevice(i).typeDev >= typeImitatorPPKP And configDateDevice.sectionConctDevice(i).typeDev <= typeVctr_116) And (configDateDevice.sectionConctDevice(i).typeDev <> excludingNumTypeDevice) Then
                        StreamWrt.WriteLine("," & configDateDevice.sectionConctDevice(i).groupNumNotific)
                    Else
                        StreamWrt.WriteLine()
                    End If
                End If
            End If
        Next


        StreamWrt.WriteLine("**** Каналы индикации ****")

        ' Indicator channels C001 through C200, using the same three-digit padding as the keys. A
        ' line is written only when adrDev is non-empty, and it carries adrDev,adrZone.
        For i = 0 To 199
            If i < 9 Then
                typeIndex = "C00"
            Else
                If i < 99 Then
                    typeIndex = "C0"
                Else
                    typeIndex = "C"
                End If
            End If
            If configDateDevice.sectionChInd(i).adrDev <> "" Then
                StreamWrt.WriteLine(typeIndex & CStr(i + 1) & "=" & configDateDevice.sectionChInd(i).adrDev & "," & configDateDevice.sectionChInd(i).adrZone)
            End If

        Next

        StreamWrt.WriteLine("**** Ключи Touch Memory ****")

        For i = 0 To 255
            If i < 9 Then
                typeIndex = "TM00"
            Else
                If i < 99 Then
                    typeIndex = "TM0"
                Else
                    typeIndex = "TM"
                End If
            End If

            If configDateDevice.sectionTM(i).keyID <> "" Then
                ' A non-empty keyPortalID takes the place of keyID. In VB, Nothing compares equal
                ' to "", so a missing portal ID falls to the keyID branch.
                If configDateDevice.sectionTM(i).keyPortalID <> "" And Not configDateDevice.sectionTM(i).keyPortalID Is Nothing Then
                    StreamWrt.WriteLine(typeIndex & CStr(i + 1) & "=" & "0x" & configDateDevice.sectionTM(i).keyPortalID & "," & "0x" & configDateDevice.sectionTM(i).maskZon200bit)
                Else
                    StreamWrt.WriteLine(typeIndex & CStr(i + 1) & "=" & "0x" & configDateDevice.sectionTM(i).keyID & "," & "0x" & configDateDevice.sectionTM(i).maskZon200bit)
                End If
            End If

        Next

        StreamWrt.WriteLine("**** Конфигурация входов питания  ****")

        ' Power inputs are numbered from zero (U0 to U3), unlike the other sections. An input is
        ' written only when its first panel value is positive.
        For i = 0 To 3
            If configDateDevice.sectionInpPwr(i).inpPwrPanl1 > 0 Then
                StreamWrt.WriteLine("U" & CStr(i) & "=" & CStr(configDateDevice.sectionInpPwr(i).inpPwrPanl1) & "," & CStr(configDateDevice.sectionInpPwr(i).inpPwrPanl2) & "," & CStr(configDateDevice.sectionInpPwr(i).failureRIP))
            End If
        Next

        ' Each of these three fields is changed from -1 to 0 in configDateDevice itself, so the
        ' change remains after writing. The other RS-485 fields are written as they are.
        If configDateDevice.sectionHighwayRS485.numHighway = -1 Then
            configDateDevice.sectionHighwayRS485.numHighway = 0
        End If
        If configDateDevice.sectionHighwayRS485.encryption = -1 Then
            configDateDevice.sectionHighwayRS485.encryption = 0
        End If
        If configDateDevice.sectionHighwayRS485.maxLenTrans = -1 Then
            configDateDevice.sectionHighwayRS485.maxLenTrans = 0
        End If

        StreamWrt.WriteLine("**** Конфигурация RS-485 - число магистралей, шифрация, ожидание ****")

        StreamWrt.WriteLine("RS485=" & CStr(configDateDevice.sectionHighwayRS485.numHighway) & "," & CStr(configDateDevice.sectionHighwayRS485.encryption) & "," & CStr(configDateDevice.sectionHighwayRS485.maxLenTrans) & "," & CStr(configDateDevice.sectionHighwayRS485.timeLimDetectUnrespDev) & "," & CStr(configDateDevice.sectionHighwayRS485.numReTtransReqIfDevResp))
        ' The PAUSE line carries teamFormatPeriod then valueOfPause.
        StreamWrt.WriteLine("PAUSE=" & CStr(configDateDevice.sectionHighwayRS485.teamFormatPeriod) & "," & CStr(configDateDevice.sectionHighwayRS485.valueOfPause))
        StreamWrt.WriteLine("**** Конфигурация каналов коммутации ****")

        ' Switching channels SW01 through SW20, with two-digit numbers. A channel is written only
        ' when numRelayModul > 0, as six comma-separated fields ending in a 0x-prefixed zone mask.
        For i = 0 To 19
            If configDateDevice.sectionChCommut(i).numRelayModul > 0 Then
                If i < 9 Then
                    StreamWrt.WriteLine("SW0" & CStr(i + 1) & "=" _
                        & CStr(configDateDevice.sectionChCommut(i).numRelayModul) & "," _
                        & CStr(configDateDevice.sectionChCommut(i).numRelayInRelayModul) & "," _
                        & CStr(configDateDevice.sectionChCommut(i).codeTypeCC) & "," _
                        & CStr(configDateDevice.sectionChCommut(i).delayTripCC) & "," _
                        & CStr(configDateDevice.sectionChCommut(i).timeWorkCC) & "," _
                        & "0x" & CStr(configDateDevice.sectionChCommut(i).maskZon200bit))
                Else
                    StreamWrt.WriteLine("SW" & CStr(i + 1) & "=" _
                        & CStr(configDateDevice.sectionChCommut(i).numRelayModul) & "," _
                        & CStr(configDateDevice.sectionChCommut(i).numRelayInRelayModul) & "," _
                        & CStr(configDateDevice.sectionChCommut(i).codeTypeCC) & "," _
                        & CStr(configDateDevice.sectionChCommut(i).delayTripCC) & "," _
                        & CStr(configDateDevice.sectionChCommut(i).timeWorkCC) & "," _
                        & "0x" & CStr(configDateDevice.sectionChCommut(i).maskZon200bit))
                End If
            End If
        Next


    End Function

End Class
