Imports System.IO
Imports System.IO.Ports
Imports System

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes LOAD.TXT through WriteConfDevToFileAndDevice. With a device present it then writes
    ''' SET-INF.TXT and waits for the device to confirm. Finally it rewrites Name_TM.txt and
    ''' Name_PRIBOR.txt from configDateDevice. It returns False when no device is found and
    ''' WriteConfDevToFileAndDevice returns False, or when writing a name list fails inside its Try.
    ''' </summary>
    Private Function WriteConfNewDev(ByVal exitIfDevNotConn As Boolean) As Boolean
        Dim noConnectToDevice As Boolean

        Dim PathToDrive As String = GetPathToDeviceVSPKGSM()
        Dim Res As Integer = 123

        Dim outtstringm As String
        Dim i1, i As Integer

        If (cbCheckConf.Checked = True) Then
            CheckReadingConf()
            i1 = 0
            ShowAllParmsConf()
        End If

        If Not WriteConfDevToFileAndDevice(exitIfDevNotConn, noConnectToDevice) And noConnectToDevice Then
            Return False
        End If

        If noConnectToDevice = False Then

            Res = WriteNewFile(PathToDrive, "SET-INF.TXT", "           УКАЖИТЕ ПУТЬ ДО ФАЙЛА. ", True)

            Dim waitReadDev As New WaitRestartDevice
            waitReadDev.WaitRestartDeviceLabel2.Text = "         Выполняется запись параметров в прибор."

            waitReadDev.ShowDialog()
            Res = waitReadDev.resWork
            waitReadDev.Dispose()

            ' Success needs both a resWork of 0 and SET-INF.TXT gone from the device after the
            ' wait. If the file is still there, the device is taken never to have read the new
            ' configuration.
            If File.Exists(PathToDrive & "SET-INF.TXT") Or Not (Res = 0) Then

                MsgBox(" Внимание! Ошибка при прочтении прибором, записанной конфигурации !")

            Else

                MsgBox(" Конфигурация успешно записана в прибор! ", MsgBoxStyle.OkOnly, "")

            End If

        Else

            ' Assigning the result does not leave the function. With no device the name lists
            ' below are still written, and the result is set to True at the end.
            WriteConfNewDev = noConnectToDevice

        End If



        '    ******************************************************************
        '*                                                                *
        '*    Запись в файл "Name_PRIBOR.TXT" и "Name_TM.txt", соответст- *
        '*    венно названий подключенных блоков и ключей Touch Memory,   *
        '*    которые хранятся в конфигурации КП, но не используются в    *
        '*    прошивке.                                                   *
        '*                                                                *
        '******************************************************************
        Dim fullpath As String 'хранит полный путь к файлу
        Dim Path As String 'хранит путь к файлу
        Dim fileName As String 'хранит имя файла, определяем по формируемой строке: Name_TM ...
        Dim WriteTM, WritePR As Boolean 'индикатор наличия данных для записи

        Path = ""
        fileName = ""
        fullpath = ""
        fileName = "Name_TM.txt"
        SaveFileDialog1.FileName = fileName
        Path = GetPathToDeviceVSPKGSM()
        SaveFileDialog1.InitialDirectory = Path
        fullpath = SaveFileDialog1.InitialDirectory
        ' With no device the name lists go to pathToWriteFileGlobalNoNFile, which
        ' WriteConfDevToFileAndDevice sets to the folder of the file chosen in the save dialog.
        If (fullpath = "") Then
            fullpath = pathToWriteFileGlobalNoNFile
        End If
        WriteTM = False 'считаем, что записывать сведения по ключам не нужно
        For i = 0 To 255
            If (Trim(configDateDevice.sectionTM(i).FIO) <> "") Then
                WriteTM = True 'есть данные для записи
            End If
        Next i

        'обрабатываем данные по ключам прибора
        Dim SW As StreamWriter = Nothing
        If (WriteTM = True) Then 'если есть что записывать по ключам, создаем файл
            If (Not File.Exists(fullpath & SaveFileDialog1.FileName)) Then
                ' Dispose closes the handle that File.Create opens, so the StreamWriter below can
                ' open the same file.
                File.Create(fullpath & SaveFileDialog1.FileName).Dispose()
            Else 'если файл существует, удаляем его и создаем новый. все сведения по ключам в памяти прибора в настоящий момент есть
                File.Delete(fullpath & SaveFileDialog1.FileName)
                File.Create(fullpath & SaveFileDialog1.FileName).Dispose()
            End If
            'вcегда мы исходный файл перезаписываем данными читаемыми из КП, записываем дополнительные сведения
            Try
                ' Code page 1251 stores Cyrillic names at one byte per character. Both lists and
                ' LOAD.TXT use it.
                SW = New StreamWriter(fullpath & SaveFileDialog1.FileName, False, System.Text.Encoding.GetEncoding(1251))
                SW.WriteLine("***TMX(номер ключа)=ФИО(20 символов)***")
                outtstringm = ""
                For j = 0 To 255 'здесь записываем содержащиеся в текстовой строке ФИО конкретного ключа содержимое
                    ' The number written is j + 1, and the prefix keeps it at three digits: j = 0
                    ' gives TM001, j = 9 gives TM010, j = 99 gives TM100, j = 255 gives TM256.
                    If (j < 9) Then
                        outtstringm = "TM00"
                    Else
                        If (j < 99) Then
                            outtstringm = "TM0"
                        Else
                            outtstringm = "TM"
                        End If
                    End If
                    ' Blank names get no line, so a cleared entry drops out of the file rather
                    ' than leaving an empty line.
                    If (Trim(configDateDevice.sectionTM(j).FIO) <> "") Then 'второе условие - если редактированный список содержал ключ, но мы его ЮЗЛИ строку совсем очищаем,
                        'то в отредактированном файле будет пустая строка, при чтении сведений по ключам с КП и записи таких файлов не надо, 
                        'т.е. сведения о переименования не попадают в память ПК. и затирания их не происходит. ФИО если и было, то не полностью было записано,
                        'несоответствие идентификатора ключа ФИО мы обрабатываем, поэтому не надо обнулять и может быть ФИО было не полностью записано в КП,
                        'т.к. отказались или отсутствует файл, полностью содержащий сведения о ключах, но по крайней мере ФИО мы сохраняем в памяти ПК.
                        SW.WriteLine(outtstringm & (j + 1).ToString & "=" & configDateDevice.sectionTM(j).FIO)
                    End If
                Next j
                SW.Close()

                ' Writing and deleting temp.txt checks that the folder still accepts writes after
                ' the list is closed. A failure lands in the IOException handler and the call
                ' returns False.
                SW = New StreamWriter(fullpath & "temp.txt", False, System.Text.Encoding.GetEncoding(1251))
                SW.WriteLine()
                SW.Close()
                My.Computer.FileSystem.DeleteFile(fullpath & "temp.txt")

            Catch ex As FileNotFoundException 'здесь мы прерываем работу программы 
                MsgBox(" Внимание! Файл, содержащий дополнительные данные о ключах и хранящийся в приборе, не найден, поврежден и/или не может быть открыт.", MsgBoxStyle.Critical, "")
                WriteConfNewDev = False
                Return WriteConfNewDev
            Catch ex As IOException
                MsgBox(ex.ToString())
                CloseWriterQuietly(SW)
                WriteConfNewDev = False
                Return WriteConfNewDev
            End Try
        Else
            ' With no names at all, an old list file is removed so that a stale one is not left
            ' beside the new configuration.
            If (File.Exists(fullpath & SaveFileDialog1.FileName)) Then
                File.Delete(fullpath & SaveFileDialog1.FileName)
            End If
        End If

        fileName = "Name_PRIBOR.txt"
        WritePR = False 'считаем, что записывать сведения по подключенным приборам не нужно
        For i = 0 To 49
            If (Trim(configDateDevice.sectionConctDevice(i).name) <> "") Then
                WritePR = True 'есть данные для записи
            End If
        Next i
        SaveFileDialog1.FileName = fileName
        If (WritePR = True) Then 'если есть что записывать по ключам, создаем файл
            Path = GetPathToDeviceVSPKGSM()
            SaveFileDialog1.InitialDirectory = Path
            ' The file goes to the fullpath worked out for Name_TM.txt. The InitialDirectory set
            ' just above does not change it.
            If (Not File.Exists(fullpath & SaveFileDialog1.FileName)) Then
                File.Create(fullpath & SaveFileDialog1.FileName).Dispose()
            Else 'если файл существует, удаляем его и создаем новый. все сведения по ключам в памяти прибора в настоящий момент есть
                File.Delete(fullpath & SaveFileDialog1.FileName)
                File.Create(fullpath & SaveFileDialog1.FileName).Dispose()
            End If
            'cегда мы исходный файл перезаписываем данными читаемыми из КП, записываем дополнительные сведения
            Dim SW2 As StreamWriter = Nothing
            Try
                SW2 = New StreamWriter(fullpath & SaveFileDialog1.FileName, False, System.Text.Encoding.GetEncoding(1251))
                SW2.WriteLine("**** Dxx (номер прибора)=Наименование подключенного блока(20 символов)****")
                outtstringm = ""
                For j = 0 To 49 'здесь записываем содержащиеся в текстовой строке ФИО конкретного ключа содержимое
                    ' j stops at 49, so the names run from D001 to D050 and the bare "D" prefix is
                    ' never used.
                    If (j < 9) Then
                        outtstringm = "D00"
                    Else
                        If (j < 99) Then
                            outtstringm = "D0"
                        Else
                            outtstringm = "D"
                        End If
                    End If
                    If (Trim(configDateDevice.sectionConctDevice(j).name) <> "") Then 'второе условие - если редактированный список содержал ключ, но мы его ЮЗЛИ строку совсем очищаем,
                        'то в отредактированном файле будет пустая строка, при чтении сведений по ключам с КП и записи таких файлов не надо, 
                        'т.е. сведения о переименования не попадают в память ПК. и затирания их не происходит, ФИО если и было, то не полностью было записано,
                        'несоответствие идентификатора ключа ФИО мы обрабатываем, поэтому не надо обнулять и может быть ФИО было не полностью записано в КП,
                        'т.к. отказались или отсутствует файл, полностью содержащий сведения о ключах, но по крайней мере ФИО мы сохраняем в памяти ПК.
                        SW2.WriteLine(outtstringm & (j + 1).ToString & "=" & configDateDevice.sectionConctDevice(j).name)
                    End If
                Next j
                SW2.Close()

                SW2 = New StreamWriter(fullpath & "temp.txt", False, System.Text.Encoding.GetEncoding(1251))
                SW2.WriteLine()
                SW2.Close()
                My.Computer.FileSystem.DeleteFile(fullpath & "temp.txt")

            Catch ex As FileNotFoundException 'здесь мы прерываем работу программы 
                MsgBox(" Внимание! Файл, содержащий дополнительные данные о ключах и хранящийся в приборе, не найден, поврежден и/или не может быть открыт.", MsgBoxStyle.Critical, "")
                WriteConfNewDev = False
                Return WriteConfNewDev
            Catch ex As IOException
                MsgBox(ex.ToString())
                CloseWriterQuietly(SW2)
                WriteConfNewDev = False
                Return WriteConfNewDev
            End Try
        Else
            If (File.Exists(fullpath & SaveFileDialog1.FileName)) Then
                File.Delete(fullpath & SaveFileDialog1.FileName)
            End If
        End If

        WriteConfNewDev = True

    End Function

    Private Sub CloseWriterQuietly(ByVal wr As StreamWriter)
        If wr Is Nothing Then Return
        Try
            wr.Close()
        Catch ex As IOException
        End Try
    End Sub

    ''' <summary>
    ''' Writes the configuration to CFG\LOAD.TXT on the device, or to a file picked in the save
    ''' dialog when none is connected, and noConnectToDevice reports which case applied. A failed
    ''' write ends the whole program through End.
    ''' </summary>
    Private Function WriteConfDevToFileAndDevice(ByVal exitIfDevNotConn_ As Boolean, ByRef noConnectToDevice As Boolean) As Boolean

        Dim fileWrt As StreamWriter
        Dim errorInWriteFile As Boolean
        Dim PathToDrive As String
        Dim fullpath As String 'хранит полный путь к файлу
        fullpath = ""
        PathToDrive = ""

        ' This stays True unless a device path is found, including on every early return.
        ' WriteConfNewDev then skips SET-INF.TXT and the wait.
        noConnectToDevice = True

        '***********************
        ' Проверка подключения
        '***********************
        PathToDrive = GetPathToDeviceVSPKGSM()
        If (PathToDrive <> "") Then
            noConnectToDevice = False
            ' fullpath below becomes this folder, a backslash and LOAD.TXT. With a drive path of
            ' "E:\" that gives "E:\CFG\LOAD.TXT".
            SaveFileDialog1.InitialDirectory = PathToDrive & "CFG"
        Else
            ' With exitIfDevNotConn_ set, a missing device ends the call without asking and
            ' without writing LOAD.TXT.
            If (exitIfDevNotConn_ = True) Then
                Return False
            End If
            Dim choice As Integer
            choice = MsgBox(" " & "Не обнаружено подключение прибора !" & " " & "Продолжить?", MsgBoxStyle.YesNo, "")
            If (choice = MsgBoxResult.No) Then
                WriteConfDevToFileAndDevice = False
                Return WriteConfDevToFileAndDevice
            End If
        End If

        SaveFileDialog1.FileName = "LOAD.TXT"
        SaveFileDialog1.Filter = "txt-файлы (*.txt)|*.txt|Все файлы (*.*)|*.*"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.Title = ""
        fullpath = SaveFileDialog1.InitialDirectory & "\" & SaveFileDialog1.FileName

        '*******************************************************
        ' Проверка наличия файла конфигурации LOAD.txt. 
        ' Создание при отсутствии.
        '*******************************************************
        If (PathToDrive <> "") Then
            ' File.Create empties an existing LOAD.TXT as well as making a new one. Only a failure
            ' on an existing file is caught, and writing then goes on.
            If (Not File.Exists(fullpath)) Then
                'if not file - creat new file
                File.Create(fullpath).Dispose()
            Else
                Try
                    File.Create(fullpath).Dispose()
                Catch ex As Exception
                    MsgBox(" Внимание! Не удалось создать файл конфигурации файл. Проверьте соединения прибора с компьютером!")
                End Try
            End If
        End If

        '*************************************************************
        ' Выбор пути куда сохранить файл конфигурации LOAD.txt.
        '*************************************************************
        If (PathToDrive = "") Then
            ' The save dialog opens only when no device is found, and cancelling returns False
            ' before anything is written. With a device the name stays LOAD.TXT.
            If (SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK) Then
                Return False
            End If
        End If

        ' Adds ".txt" when the fourth character from the end is not a dot, so "conf" becomes
        ' "conf.txt" and "a.cfg" stays as it is. Names under four characters are left unchanged.
        If (SaveFileDialog1.FileName.Length >= 4) Then
            If (SaveFileDialog1.FileName(SaveFileDialog1.FileName.Length - 4) <> ".") Then
                SaveFileDialog1.FileName = SaveFileDialog1.FileName & ".txt"
            End If
        End If

        '*************************************************************
        ' Запись конфигурации в файл LOAD.txt
        ' Запись пути к файлу
        '*************************************************************
        pathToWriteFileGlobalNoNFile = GetPathToFile(SaveFileDialog1.FileName)

        errorInWriteFile = False
        Try
            If (PathToDrive = "") Then
                fileWrt = New StreamWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.GetEncoding(1251))
            Else
                fileWrt = New StreamWriter(fullpath, False, System.Text.Encoding.GetEncoding(1251))
            End If
            WriteConfigToStream(fileWrt, configDateDevice)
            fileWrt.Close()

            ' Without a device the work ends here, so the check file, temp.file and the message
            ' below are skipped.
            If (noConnectToDevice = True) Then
                Return True
            End If

            '***************************************************************
            ' Создание файл для отслеживания отключения прибора во время записи.
            ' Удаление файла при успешной записи.
            '***************************************************************
            fileWrt = New StreamWriter(PathToDrive & "t1e2m3p4.t5t", False, System.Text.Encoding.GetEncoding(1251))
            fileWrt.WriteLine()
            fileWrt.Close()
            My.Computer.FileSystem.DeleteFile(PathToDrive & "t1e2m3p4.t5t")

        Catch ex As Exception
            MsgBox(" Внимание! Не удалось записать данные в файл. Проверьте соединения прибора с компьютером!", MsgBoxStyle.Critical, "ВНИМАНИЕ!")
            MsgBox(" Выходим из программы!", , "ВНИМАНИЕ!")
            errorInWriteFile = True
            End

        End Try

        '******************************************************
        ' Закрытие, обработка ошибки при закрытии файл с конфиг.
        '******************************************************
        If (errorInWriteFile = True) Then
            Try
                fileWrt.Close()
            Catch ex As Exception
                MsgBox(" Внимание! Ошибка при записи конфигурации! Не удалось записать данные в файл. Проверьте соединения прибора с компьютером!")
                MsgBox(" Выходим из программы!", , "ВНИМАНИЕ!")
                End
                Return False
            End Try
        End If

        '******************************************************
        ' Создание временного файла
        '******************************************************
        Try
            ' temp.file is a relative path, so it lands in the current working directory. If it
            ' cannot be written or deleted, the call returns False.
            fileWrt = New StreamWriter("temp.file", False, System.Text.Encoding.GetEncoding(1251))
            fileWrt.WriteLine()
            fileWrt.Close()
            My.Computer.FileSystem.DeleteFile("temp.file")
        Catch ex As Exception
            MsgBox(" Внимание! Проблема при создании временного рабочего файла.")
            Return False
        End Try

        If (PathToDrive = "") Then
            MsgBox(" Конфигурация успешно записана в файл! ", MsgBoxStyle.OkOnly, "")
        End If

        Return True
    End Function

    ''' <summary>
    ''' Writes configDateDevice as the text configuration in this order: header, units, indication
    ''' channels, keys, power inputs, RS-485, relay channels. Sections with no entries still get
    ''' their heading line.
    ''' </summary>
    Private Function WriteConfigToStream(ByVal StreamWrt As StreamWriter, ByRef objCnfDatDev As configDataType) As Boolean
        Dim str As String
        Dim strNumZone As String
        Dim FullStrNumZone As String
        Dim idx As Integer
        Dim st As String

        idx = 0
        str = ""
        FullStrNumZone = ""

        '*****************************
        ' Запись информации о прошивке
        '*****************************
        StreamWrt.WriteLine("**** Файл конфигурации системы ВЕТТА-2020 ****")
        ' The FORMAT line, and the "/subType" after each unit, appear only for format "2.0".
        If (configDateDevice.head_.format = "2.0") Then
            StreamWrt.WriteLine("* FORMAT=" & configDateDevice.head_.format)
        End If
        StreamWrt.WriteLine("**** Описание основной контрольной панели ВЕТТА-2020 ****")
        StreamWrt.WriteLine("* TYPE=" & configDateDevice.head_.type)
        StreamWrt.WriteLine("* SUBTYPE=" & configDateDevice.head_.subType)
        StreamWrt.WriteLine("* SVER=" & configDateDevice.head_.sver)
        StreamWrt.WriteLine("* SREV=" & configDateDevice.head_.srev)
        StreamWrt.WriteLine("* HVER=" & configDateDevice.head_.hver)
        StreamWrt.WriteLine("* HREV=" & configDateDevice.head_.hrev)
        StreamWrt.WriteLine("* MOD_ID=0x" & configDateDevice.head_.mod_id)

        '****************************************
        ' Запись информации о подключенних блоках
        '****************************************
        StreamWrt.WriteLine("**** Подключенные блоки ****")
        idx = 0
        Do While (idx <= 49)
            ' A typeDev of -1 marks an empty slot, which gets no line at all.
            If (configDateDevice.sectionConctDevice(idx).typeDev <> -1) Then
                ' Unit names here have two digits, D01 to D50, unlike the three-digit D001 used in
                ' Name_PRIBOR.txt.
                If (idx < 9) Then
                    str = "D0"
                Else
                    str = "D"
                End If

                ' Write, not WriteLine: the subtype and one of the branches below complete this
                ' line, and every branch ends it.
                StreamWrt.Write(str & (idx + 1).ToString & "=" & configDateDevice.sectionConctDevice(idx).typeDev)
                If (configDateDevice.head_.format = "2.0") Then
                    StreamWrt.Write("/" & configDateDevice.sectionConctDevice(idx).subTypeDev)
                End If

                'блоки расширения и ПУ
                If (configDateDevice.sectionConctDevice(idx).maskForPOO <> "") Then

                    Dim tempS1 As String = ""
                    Dim tempDw As UInt64 = 0
                    Dim j As Integer
                    Dim k As Integer

                    ' Left-pads the mask with zeros to ten characters. The loop runs 10 - k times
                    ' when k is 9 or less, so "1F" becomes "000000001F". Masks of ten or more
                    ' characters are written unchanged.
                    tempS1 = configDateDevice.sectionConctDevice(idx).maskForPOO
                    k = tempS1.Length
                    For j = 9 To k Step -1
                        tempS1 = "0" + tempS1
                    Next

                    StreamWrt.WriteLine(",0x" & tempS1)
                ElseIf (configDateDevice.sectionConctDevice(idx).typeDev >= typeImitatorPPKP And configDateDevice.sectionConctDevice(idx).typeDev <= typeVctr_120_typ55) Then

                    ' Types 49 to 55 inclusive carry groupNumNotific instead of a mask. A
                    ' non-empty maskForPOO is checked first and wins for any type.
                    StreamWrt.WriteLine("," & configDateDevice.sectionConctDevice(idx).groupNumNotific)

                Else
                    StreamWrt.WriteLine()
                End If

            End If
            idx = idx + 1
        Loop

        '****************************************
        ' Запись информации о каналах индикации
        '****************************************
        st = ""
        StreamWrt.WriteLine("**** Каналы индикации ****")
        idx = 0
        ' There are 200 channels, C001 to C200, and channels with an empty adrDev are skipped.
        Do While (idx <= 199)
            If (idx < 9) Then
                str = "C00"
            Else
                If (idx < 99) Then
                    str = "C0"
                Else
                    str = "C"
                End If
            End If

            st = configDateDevice.sectionChInd(idx).adrDev
            If (configDateDevice.sectionChInd(idx).adrDev <> "") Then
                Dim adr As String

                adr = configDateDevice.sectionChInd(idx).adrDev
                strNumZone = configDateDevice.sectionChInd(idx).adrZone
                FullStrNumZone = TransNumZonToGeneralZon(adr, strNumZone, idx)
                StreamWrt.WriteLine(str & (idx + 1).ToString & "=" & configDateDevice.sectionChInd(idx).adrDev & "," & FullStrNumZone)
            End If
            idx = idx + 1
        Loop

        '****************************************
        ' Запись информации о Touch-memory ключах
        '****************************************
        StreamWrt.WriteLine("**** Ключи Touch Memory ****")
        idx = 0
        Do While (idx <= 255)
            If (idx < 9) Then
                str = "TM00"
            Else
                If (idx < 99) Then
                    str = "TM0"
                Else
                    str = "TM"
                End If
            End If

            If (configDateDevice.sectionTM(idx).keyID <> "") Then
                ' A non-empty keyPortalID is written in place of keyID. A key with an empty keyID
                ' gets no line even if keyPortalID is set.
                If ((configDateDevice.sectionTM(idx).keyPortalID <> "") And (Not (configDateDevice.sectionTM(idx).keyPortalID Is Nothing))) Then
                    StreamWrt.WriteLine(str & (idx + 1).ToString & "=0x" & configDateDevice.sectionTM(idx).keyPortalID & ",0x" & configDateDevice.sectionTM(idx).maskZon200bit)
                Else
                    StreamWrt.WriteLine(str & (idx + 1).ToString & "=0x" & configDateDevice.sectionTM(idx).keyID & ",0x" & configDateDevice.sectionTM(idx).maskZon200bit)
                End If
            End If
            idx = idx + 1
        Loop

        '*********************************************
        ' Запись информации о входах питания
        '*********************************************
        StreamWrt.WriteLine("**** Конфигурация входов питания  ****")
        idx = 0
        ' Power inputs are numbered U0 to U3 from idx itself, not idx + 1 as in the other
        ' sections. Only those with inpPwrPanl1 above 0 are written.
        Do While (idx <= 3)
            If (configDateDevice.sectionInpPwr(idx).inpPwrPanl1 > 0) Then
                StreamWrt.WriteLine("U" & idx & "=" & configDateDevice.sectionInpPwr(idx).inpPwrPanl1 _
                               & "," & configDateDevice.sectionInpPwr(idx).inpPwrPanl2 & "," & configDateDevice.sectionInpPwr(idx).failureRIP)
            End If
            idx = idx + 1
        Loop

        '****************************************
        ' Запись информации о конфигурации RS-485
        '****************************************
        If (configDateDevice.sectionHighwayRS485.numHighway = -1) Then configDateDevice.sectionHighwayRS485.numHighway = 0
        If (configDateDevice.sectionHighwayRS485.encryption = -1) Then configDateDevice.sectionHighwayRS485.encryption = 0
        If (configDateDevice.sectionHighwayRS485.maxLenTrans = -1) Then configDateDevice.sectionHighwayRS485.maxLenTrans = 0

        StreamWrt.WriteLine("**** Конфигурация RS-485 - число магистралей, шифрация, ожидание ****")
        StreamWrt.WriteLine("RS485=" & configDateDevice.sectionHighwayRS485.numHighway & "," & configDateDevice.sectionHighwayRS485.encryption &
                            "," & configDateDevice.sectionHighwayRS485.maxLenTrans & "," & configDateDevice.sectionHighwayRS485.timeLimDetectUnrespDev &
                            "," & configDateDevice.sectionHighwayRS485.numReTtransReqIfDevResp)

        StreamWrt.WriteLine("PAUSE=" & configDateDevice.sectionHighwayRS485.teamFormatPeriod & "," & configDateDevice.sectionHighwayRS485.valueOfPause)

        '********************************************************
        ' Запись информации о конфигурации каналов коммутации (SW)
        '********************************************************
        StreamWrt.WriteLine("**** Конфигурация каналов коммутации ****")
        idx = 0
        ' There are twenty relay channels, SW01 to SW20, and each is written only when
        ' numRelayModul is above 0.
        Do While (idx <= 19)
            If (configDateDevice.sectionChCommut(idx).numRelayModul > 0) Then
                If (idx < 9) Then
                    StreamWrt.WriteLine("SW0" & (idx + 1).ToString & "=" & configDateDevice.sectionChCommut(idx).numRelayModul _
                                        & "," & configDateDevice.sectionChCommut(idx).numRelayInRelayModul _
                                        & "," & configDateDevice.sectionChCommut(idx).codeTypeCC _
                                        & "," & configDateDevice.sectionChCommut(idx).delayTripCC _
                                        & "," & configDateDevice.sectionChCommut(idx).timeWorkCC _
                                        & ",0x" & configDateDevice.sectionChCommut(idx).maskZon200bit)
                Else
                    StreamWrt.WriteLine("SW" & (idx + 1).ToString & "=" & configDateDevice.sectionChCommut(idx).numRelayModul _
                                        & "," & configDateDevice.sectionChCommut(idx).numRelayInRelayModul _
                                        & "," & configDateDevice.sectionChCommut(idx).codeTypeCC _
                                        & "," & configDateDevice.sectionChCommut(idx).delayTripCC _
                                        & "," & configDateDevice.sectionChCommut(idx).timeWorkCC _
                                        & ",0x" & configDateDevice.sectionChCommut(idx).maskZon200bit)
                End If
            End If
            idx = idx + 1
        Loop

    End Function


End Class
