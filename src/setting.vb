Public Class setting
    ''' <summary>
    ''' Lower bound for maxLenTrans on load. For example, 1237 loads as 1230, while 5 or 2600 loads
    ''' as 10.
    ''' </summary>
    Const divider10 = 10

    
    Private Sub btnOkSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkSetting.Click
        ' Заполнение переменной configDateDevice.sectionHighwayRS485
        configDateDevice.sectionHighwayRS485.numHighway = 2
        ' !!! Переключение между двумя и одной магистралью обработаем отдельно, при изменении номера магистрали в окне PRIVet_KP2
        If ((cbSpecModeDublChanComm.Checked = False)) Then configDateDevice.sectionHighwayRS485.numHighway = 1

        ' Разрешение на работу (= 1) / запрет (= 0) шифрации
        configDateDevice.sectionHighwayRS485.encryption = 0
        ' This hidden, disabled checkbox carries the encryption flag. Load sets it from the
        ' config, so the loaded value goes back out unchanged.
        If ((cbAllTablesAlwaysVisible.Checked = True)) Then configDateDevice.sectionHighwayRS485.encryption = 1

        ' Максимальная длительность транзакции (от 10 до 2550 мс, кратно 10)
        configDateDevice.sectionHighwayRS485.maxLenTrans = Convert.ToInt32(maxTransactDuration.Value)
        ' Время обнаружения нарушения связи с устройствами (от 2 до 255 с)
        configDateDevice.sectionHighwayRS485.timeLimDetectUnrespDev = Convert.ToInt32(detectTimeCommViolatDev.Value)
        ' Число повторов передачи недоставленных пакетов (от 2 до 100)
        configDateDevice.sectionHighwayRS485.numReTtransReqIfDevResp = Convert.ToInt32(numRepUndelivPackets.Value)
        ' Периодичность форматирования команды «Пауза на магистрали RS485» (от 0 до 2550 мс, кратно 10)
        configDateDevice.sectionHighwayRS485.teamFormatPeriod = Convert.ToInt32(freqFormatCommPausOnRS485.Value)
        ' Величина паузы (0 – 1000 мс)
        configDateDevice.sectionHighwayRS485.valueOfPause = Convert.ToInt32(durationPausOnRS485.Value)

        ' Параметры питания на обе панели с двумя источниками
        If (configDateDevice.sectionInpPwr IsNot Nothing) Then
            ' Only elements 0 to 3 are written, so sectionInpPwr needs at least four entries or
            ' this throws. All four always get the same flag.
            If (cbWorkPanel2SourcePower.Checked) Then 'работа обеих панелей  с двумя источниками питания
                configDateDevice.sectionInpPwr(0).inpPwrPanl2 = 1
                configDateDevice.sectionInpPwr(1).inpPwrPanl2 = 1
                configDateDevice.sectionInpPwr(2).inpPwrPanl2 = 1
                configDateDevice.sectionInpPwr(3).inpPwrPanl2 = 1

            Else
                configDateDevice.sectionInpPwr(0).inpPwrPanl2 = 0
                configDateDevice.sectionInpPwr(1).inpPwrPanl2 = 0
                configDateDevice.sectionInpPwr(2).inpPwrPanl2 = 0
                configDateDevice.sectionInpPwr(3).inpPwrPanl2 = 0
            End If
        End If
        ' Values are already written into configDateDevice. Closing with the window button instead
        ' skips all writes.
        Me.Close()
    End Sub


    Private Sub setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        panelSelNLine.Enabled = isChangeNumMagistr

        ' Заполнение элементов на форме "Настройка" значениями переменной configDateDevice.sectionHighwayRS485
        ' Номер магистрали
        If (configDateDevice.sectionHighwayRS485.numHighway = 2) Then
            ' Any numHighway other than 2 shows unchecked, and apply then writes 1.
            cbSpecModeDublChanComm.Checked = True
        Else
            cbSpecModeDublChanComm.Checked = False
        End If
        ' Разрешение на работу (= 1) / запрет (= 0) шифрации
        If (configDateDevice.sectionHighwayRS485.encryption = 1) Then
            ' Any encryption value other than 1 shows as off, and apply then writes 0.
            cbAllTablesAlwaysVisible.Checked = True
        Else
            cbAllTablesAlwaysVisible.Checked = False
        End If

        ' Максимальная длительность транзакции (от 10 до 2550 мс, кратно 10)
        If ((configDateDevice.sectionHighwayRS485.maxLenTrans <= divider10) Or (configDateDevice.sectionHighwayRS485.maxLenTrans > 2550)) Then
            ' если подгружаемое значение не попадает в интервал допустимых: присваиваем минимум 
            maxTransactDuration.Value = 10
        Else
            ' округлили до кратного 10
            maxTransactDuration.Value = configDateDevice.sectionHighwayRS485.maxLenTrans \ 10 * 10
        End If

        ' Время обнаружения нарушения связи с устройствами (от 2 до 255 с)
        If ((configDateDevice.sectionHighwayRS485.timeLimDetectUnrespDev < 2) Or (configDateDevice.sectionHighwayRS485.timeLimDetectUnrespDev > 255)) Then
            ' если подгружаемое значение не попадает в интервал допустимых: присваиваем минимум 
            detectTimeCommViolatDev.Value = 2
        Else
            ' The range check is required because NumericUpDown throws when Value falls outside
            ' Minimum..Maximum (here 2..255).
            detectTimeCommViolatDev.Value = configDateDevice.sectionHighwayRS485.timeLimDetectUnrespDev
        End If

        ' Число повторов передачи недоставленных пакетов (от 2 до 100)
        If ((configDateDevice.sectionHighwayRS485.numReTtransReqIfDevResp < 2) Or (configDateDevice.sectionHighwayRS485.numReTtransReqIfDevResp > 100)) Then
            ' если подгружаемое значение не попадает в интервал ддопустимых: присваиваем минимум 
            numRepUndelivPackets.Value = 2
        Else
            ' The control's Maximum is the default 100, so the 2..100 check matches it.
            numRepUndelivPackets.Value = configDateDevice.sectionHighwayRS485.numReTtransReqIfDevResp
        End If

        ' Периодичность форматирования команды «Пауза на магистрали RS485» (от 0 до 2550 мс, кратно 10)
        If ((configDateDevice.sectionHighwayRS485.teamFormatPeriod < 0) Or (configDateDevice.sectionHighwayRS485.teamFormatPeriod > 2550)) Then
            ' если подгружаемое значение не попадает в интервал допустимых: присваиваем минимум 
            freqFormatCommPausOnRS485.Value = 0
        Else
            freqFormatCommPausOnRS485.Value = (configDateDevice.sectionHighwayRS485.teamFormatPeriod \ 10) * 10
        End If

        ' Величина паузы (0 – 1000 мс)
        If ((configDateDevice.sectionHighwayRS485.valueOfPause < 0) Or (configDateDevice.sectionHighwayRS485.valueOfPause > 1000)) Then
            ' если подгружаемое значение не попадает в интервал допустимых: присваиваем минимум 
            durationPausOnRS485.Value = 0
        Else
            durationPausOnRS485.Value = configDateDevice.sectionHighwayRS485.valueOfPause
        End If

        ' Параметры питания на обе панели с двумя источниками
        If (configDateDevice.sectionInpPwr IsNot Nothing) Then
            ' Only element 0 is read. If the panels hold different flags, applying copies element
            ' 0's value to all four. If sectionInpPwr is Nothing, the box stays unchecked and
            ' apply leaves power untouched.
            If (configDateDevice.sectionInpPwr(0).inpPwrPanl2 = 1) Then 'работа панелей в режиме с двумя источниками питания
                cbWorkPanel2SourcePower.Checked = True
            Else
                cbWorkPanel2SourcePower.Checked = False
            End If
        End If
    End Sub

End Class
