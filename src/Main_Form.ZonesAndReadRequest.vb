' Builds the main form's zone display from the loaded device configuration and locates the device
' configuration file it is read from. DoAndShowZoneNew clears all 52 zone indicators and then
' marks the zones used by the channels of one device address. The per-zone channel numbers it
' stores go into the form-level zoneLinkChnInd array. ReadFileConfNewDev finds the device path,
' falling back to a user-chosen file when none is found, and when a device is present it waits for
' CFG\SAVE.TXT there and loads it into the form. It returns the resolved path through its ByRef
' argument.
Imports System.IO

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    '*********************************************инициализация цвета на экране***************************
    '*******************************************************************************************************

    '*******************************************************************************************************
    'считывание текущих параметров зон
    '*******************************************************************************************************
    Public Function DoAndShowZoneNew(ByVal adrDev As String) As Integer
        ' Returns the number of configuration channels owned by device adrDev, after resetting
        ' every zone tooltip, zone colour and zone-to-channel link and then re-marking only that
        ' device's zones.
        Dim zoneStr As String
        Dim k As Integer = 0
        Dim zoneInt As Integer = 0
        Dim adrDevInConf As String
        adrDevInConf = ""
        '*************************************************************************
        ToolTipMy.SetToolTip(zn0Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn1Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn2Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn3Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn4Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn5Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn6Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn7Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn8Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn9Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn10Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn11Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn12Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn13Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn14Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn15Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn16Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn17Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn18Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn19Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn20Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn21Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn22Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn23Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn24Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn25Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn26Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn27Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn28Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn29Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn30Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn31Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn32Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn33Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn34Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn35Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn36Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn37Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn38Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn39Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn40Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn41Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn42Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn43Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn44Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn45Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn46Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn47Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn48Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn49Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn50Vc2015_, "Зона не закреплена")
        ToolTipMy.SetToolTip(zn51Vc2015_, "Зона не закреплена")
        '*******************************************************************************************
        For i = 0 To 51
            ' The value -1 means no channel is linked to the zone, so links left over from a
            ' previously shown device are cleared before the scan.
            zoneLinkChnInd(i) = -1
        Next i
        '****************************установка цвета *************************************************
        For i = 0 To 51
            ' All zones start with the free colour, and only zones found in the loop below are
            ' switched to colorOn, so the screen shows only this device's zones.
            SetNewBackColorZone(i, colorZoneFree, False)
        Next
        zoneStr = ""
        ' The scan covers 200 channel entries. If sectionChInd is Nothing, nothing matches and the
        ' function returns 0 with every zone shown as free.
        For i = 0 To 199 'перебор основных шлейфов идёт на наличие наименования зоны
            If configDateDevice.sectionChInd IsNot Nothing Then
                ' Channels with a blank device address are unused and are skipped.
                If Trim(configDateDevice.sectionChInd(i).adrDev) = "" Then
                    Continue For
                Else
                    ' The first character of the stored address is dropped and the rest is read as
                    ' a number, so a stored "x05" becomes "5". That number is also the 1-based
                    ' index into sectionConctDevice used below.
                    adrDevInConf = CStr(CInt(Mid(configDateDevice.sectionChInd(i).adrDev, 2)))
                    Dim indexDevice As Integer = 0
                    indexDevice = CInt(adrDevInConf)
                    ' Both addresses are compared as numbers, so a passed "05" matches a stored
                    ' "x5".
                    If CDbl(adrDevInConf) = CInt(adrDev) Then 'наш
                        zoneStr = configDateDevice.sectionChInd(i).adrZone
                        ' A "z*" or zoneTotalStr entry has no fixed zone number. The number is
                        ' worked out from the owning device's type and subtype and from the
                        ' channel index i.
                        If zoneStr = "z*" Or zoneStr = zoneTotalStr Then
                            zoneInt = GetNumGeneralizedZone(configDateDevice.sectionConctDevice(indexDevice - 1).typeDev, configDateDevice.sectionConctDevice(indexDevice - 1).subTypeDev, i)
                        Else
                            ' For an ordinary zone the prefix character is dropped, so "z12" gives
                            ' zone 12.
                            zoneInt = CInt(Mid(configDateDevice.sectionChInd(i).adrZone, 2))
                        End If
                        '*********************************************************************************************************************
                        SetNewBackColorZone(zoneInt, colorOn, False)
                        ' Tooltips and links use 1-based channel numbers, so entry i = 0 is
                        ' channel 1.
                        SetToolTipForZoneNew(zoneInt, i + 1)
                        ' This range check applies only to the link array. When several channels
                        ' share one zone, the last matching channel's number stays in
                        ' zoneLinkChnInd.
                        If ((zoneInt > -1) And (zoneInt <= 52)) Then
                            zoneLinkChnInd(zoneInt) = i + 1
                        End If
                        '*********************************************************************************************************************
                        k = k + 1
                    Else
                        Continue For
                    End If
                End If
            End If
        Next
        ' k counts matching channels, not distinct zones.
        Return k
    End Function

    ''' <summary>
    ''' Returns True once a configuration source is settled, and on return pathToFile_ holds either
    ''' the chosen file or the full path of the device's SAVE.TXT. isFirstStartPro decides whether a
    ''' refusal ends the application or only cancels the read.
    ''' </summary>
    Private Function ReadFileConfNewDev(ByRef pathToFile_ As String, ByRef isReadFromDev As Boolean, ByVal isFirstStartPro As Boolean) As Boolean
        Dim i As Integer = 0
        Dim wasWrite As Integer = 0
        ' An empty result means no device was found, and the branches below depend on it.
        pathToFile_ = GetPathToDeviceVSPKGSM() 'собираем путь до устройства вида СОМ4\PKGSM\
        ' GET-INF.TXT is written into the device folder before any read. A nonzero result is only
        ' reported, and the method carries on.
        wasWrite = WriteNewFile(pathToFile_, "GET-INF.TXT", "           УКАЖИТЕ ПУТЬ ДО ФАЙЛА. ", True)
        If wasWrite <> 0 Then
            MsgBox("Внимание! Создавали служебный файл GET-INF.TXT и при этом возникла ошибка!", MsgBoxStyle.Critical)
        End If
        ' Without a device the user may continue by choosing a saved file instead. isReadFromDev
        ' is set False so the caller knows the data is not from the device.
        If pathToFile_ = "" Then
            isReadFromDev = False
            Select Case MsgBox(" Не обнаружено подключение панели ВЕТТА-КП ! Продолжить?", MsgBoxStyle.YesNo, "")
                Case MsgBoxResult.No
                    ' On the first start, refusing ends the whole application with End. Otherwise
                    ' the function exits and returns the default False.
                    If isFirstStartPro = True Then
                        End
                    End If
                    Exit Function
                Case Else
            End Select
            ' In this offline branch ShowDateOnScreen is not called, so the caller has to load the
            ' selected file itself.
            OpenFileDialog1.FileName = "SAVE.TXT"
            OpenFileDialog1.FileName = "SAVE.TXT"
            OpenFileDialog1.Filter = "txt-файлы (*.txt)|*.txt|Все файлы (*.*)|*.*"
            OpenFileDialog1.FilterIndex = 1
            OpenFileDialog1.Title = ""
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Else
                Return False
            End If
            ' The chosen path replaces the empty device path, and the function then returns True.
            pathToFile_ = OpenFileDialog1.FileName
        Else  'часть потокола
            If isFirstStartPro Then 'Функция считывания часть программ
                If pathToFile_ = "" Then
                    MsgBox("Внимание! Прибор не подключён! Перед началом работы с прибором, подключите его к компьютеру.", MsgBoxStyle.Critical, "Внимание!")
                    MsgBox("Внимание! Скорее всего пропала связь с прибором!!!    Перед началом работы с прибором, подключите его к компьютеру.", MsgBoxStyle.Critical, "Внимание!")
                    Me.Close()
                End If
                ' The loop polls until SAVE.TXT appears on the device or the count reaches 60000.
                Do
                    ' The wait is bounded by an iteration count rather than by time, so how long
                    ' it lasts depends on how fast File.Exists answers.
                    i = i + 1
                Loop Until ((File.Exists(pathToFile_ & "CFG\" & "SAVE.TXT")) Or (i = 60000))
                ' i can equal 60000 only when the file never appeared, so this test tells a
                ' timeout apart from success.
                If i = 60000 Then
                    MsgBox(" Не обнаружили файл CFG\SAVE.TXT!", MsgBoxStyle.Critical)
                    Me.Close()
                    Return False
                End If
                '*********************************************************************************
            Else
                ' Outside the first start the modal WaitRestartDevice dialog blocks until it
                ' closes, which gives the device time before SAVE.TXT is checked.
                isReadFromDev = True
                Dim waitDlg As New WaitRestartDevice
                waitDlg.WaitRestartDeviceLabel2.Text = "        Выполняется чтение параметров из прибора."
                waitDlg.ShowDialog()
                waitDlg.Dispose()
            End If
            ' This check runs for both the first-start path and the later-read path.
            If File.Exists(pathToFile_ & "CFG\" & "SAVE.TXT") = False Then
                MsgBox(" Не обнаружили файл CFG\SAVE.TXT!", MsgBoxStyle.Critical)
                ' GET-INF.TXT is deleted and then created again empty. Dispose releases the handle
                ' File.Create opens, so the file is not left locked.
                If File.Exists(pathToFile_ & "GET-INF.TXT") Then
                    File.Delete(pathToFile_ & "GET-INF.TXT")
                    MsgBox(" Удаляем служебный файл GET-INF.TXT! Который должен отсутствовать в приборе. ", MsgBoxStyle.Critical)
                End If
                '*********************************************************************************
                Try
                    MsgBox(" Пытаемся создать, только что удалённый служебный файл GET-INF.TXT! Который должен отсутствовать в приборе. ", MsgBoxStyle.Critical)
                    File.Create(pathToFile_ & "GET-INF.TXT").Dispose()
                Catch ex As Exception
                    MsgBox(" Не удалось создать файл GET-INF.TXT!", MsgBoxStyle.Critical)
                End Try
            End If

            ' ShowDateOnScreen is given the relative name and the device root separately. A False
            ' result stops the method before the path is changed.
            If ShowDateOnScreen("CFG\SAVE.TXT", windReadWriteConf, pathToFile_) = False Then ' Или обновление после перезапуска прибора
                MsgBox(" Ошибка при выводе данных на форму! If Not ShowDateOnScreen('CFG\SAVE.TXT', windReadWriteConf, pathToFile_) Then! ", MsgBoxStyle.Critical)
                Return False
            End If
            ' Only after a successful display does the ByRef path become the full file path, so
            ' the caller gets either a folder or a file depending on where the method stopped.
            pathToFile_ = pathToFile_ & "CFG\" & "SAVE.TXT"
        End If
        ' Both the offline file choice and a successful device load end here.
        Return True
    End Function

End Class
