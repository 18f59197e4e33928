' Keeps a 7-by-4 working table of relay switching channels, arrRelayModul_SwitchChans, in step
' with the controls of the logic-section tab, and shows which of 200 indicator channels each entry
' is linked to. Rows are found by their relay-module number and columns by the 1-based relay
' number parsed from a listboxFixedCC item. Selecting an item loads that entry into the type list
' and numeric boxes while isSelectNewFixedChComm is True, so the change handlers that write
' control values back into the table skip their writes during loading. Indicator colours live in
' ColorChnIndLinkChComm and ISChnIndLinkChComm: ShowChIndLinckNotLinckWithChComm fills them from a
' mask, ClickOfChComm toggles one, and ShowChCommLinkChnInd paints them onto buttons CI_1_ to
' CI_200_, so painting must follow either. TransfFromTempArrToConfigDateDevice commits the form's
' current values for the selected entry and then packs every occupied entry into
' configDateDevice.sectionChCommut.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Обработка событий на вкладке ""Лог. секции"" на Каналы комутации для ДЗ\ТО"

    ''' <summary>
    ''' Loads the chosen fixed channel into the type list, delay box, operating-time box and
    ''' indicator view by scanning the whole table for the entry that matches its module and relay
    ''' numbers.
    ''' </summary>
    Private Sub listboxFixedCC_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listboxFixedCC.SelectedIndexChanged

        ' SelectedItem is Nothing when no item is selected, which happens while the list is being
        ' cleared or refilled; the check below leaves before any parsing.
        Dim fixedChComm As String = listboxFixedCC.SelectedItem
        Dim numModulRele As Integer = 0
        Dim numReleInModul As Integer = 0

        ' Raised before any control is touched, so that SetNewTypeFixedCC, SetNewDelayTripFixedCC
        ' and SetNewOperatingTimeFixedCC, fired by the value changes below, leave the table as it
        ' is while it is being displayed.
        isSelectNewFixedChComm = True

        If fixedChComm Is Nothing Then
            Exit Sub
        End If

        ' The relay number comes back 1-based, and the table column is that number minus one, so
        ' relay 3 is column 2.
        getNumModulRele_NumReleOfListKK(fixedChComm, numModulRele, numReleInModul) ' получаем Номер Блока Реле и Номер Реле, соответствующее выбранному ФИКСИРОВАННОМУ Каналу Управления

        ' поиск всех параметров ФИКСИРОВАННОГО Канала Управления

        For ibr As Integer = 0 To 6
            ' All 28 entries are visited with no early exit, so if more than one occupied entry
            ' matched, the controls would end up showing the last one.
            For irl As Integer = 0 To 3
                ' An entry must match both numbers and be occupied; a free entry with the same
                ' numbers is ignored and the controls keep their previous values.
                If arrRelayModul_SwitchChans(ibr, irl).numRelayModul = numModulRele And arrRelayModul_SwitchChans(ibr, irl).numRelayInRelayModul = numReleInModul And Not arrRelayModul_SwitchChans(ibr, irl).isFree Then
                    ' нашли ФИКСИРОВАННЫЙ Канал Управления - выводим его параметры на форму

                    ' получение и вывод Типа Канала Коммутации 
                    If arrRelayModul_SwitchChans(ibr, irl).codeTypeCC > -1 And arrRelayModul_SwitchChans(ibr, irl).codeTypeCC <= 9 Then

                        ' Type codes and list indices differ above 5: codes 6, 8 and 9 select
                        ' indices 5, 6 and 7, and any other code from 0 to 9 selects the index
                        ' equal to the code, e.g. code 2 selects index 2.
                        Select Case arrRelayModul_SwitchChans(ibr, irl).codeTypeCC
                            Case 6
                                listboxTypeCC.SetSelected(5, True)
                            Case 8
                                listboxTypeCC.SetSelected(6, True)
                            Case 9
                                listboxTypeCC.SetSelected(7, True)
                            Case Else
                                listboxTypeCC.SetSelected(arrRelayModul_SwitchChans(ibr, irl).codeTypeCC, True)
                        End Select

                    Else
                        ' For a code outside 0..9 the flag is lowered and the method leaves at
                        ' once, so the delay, time and indicators keep their old values and
                        ' chbConstWorkCC_Body_CheckedChanged is not called.
                        isSelectNewFixedChComm = False
                        Exit Sub
                    End If

                    ' вывод на Форму значения Задержки Срабатывания
                    npdDelayOperationCC.Value = arrRelayModul_SwitchChans(ibr, irl).delayTripCC

                    ' коррекция времени ТАКР
                    Dim timeWorkChComm As Integer = arrRelayModul_SwitchChans(ibr, irl).timeWorkCC
                    ' The table value is copied into a local before ChangeValue0_WorkCC is called,
                    ' and the box below is set from that local, not from the table field.
                    ChangeValue0_WorkCC(timeWorkChComm)

                    ' вывод на Форму значения Времени Срабатывания
                    npdOperatingTimeCC.Value = timeWorkChComm

                    ' показать индикаторы на форме согласно полям МАСКА для выбранного КУ
                    ShowChIndLinckNotLinckWithRele(arrRelayModul_SwitchChans(ibr, irl).maskZon200bit)

                    ' показать индикаторы на форме согласно полям МАСКА для выбранного КУ
                    ShowChCommLinkChnInd()

                End If
            Next
        Next

        ' Called after loading so that the controls tied to the constant-work checkbox follow the
        ' loaded state; it runs whether or not a matching entry was found.
        chbConstWorkCC_Body_CheckedChanged()

        ' Lowered only after every control has been set, so later user edits are written back into
        ' the table again.
        isSelectNewFixedChComm = False

    End Sub

    ''' <summary>
    ''' Writes the chosen type back into the table entry of the selected fixed channel, then enables
    ''' or disables the timing controls to match the type.
    ''' </summary>
    Private Sub SetNewTypeFixedCC(ByVal sender As Object, ByVal e As System.EventArgs) Handles listboxTypeCC.SelectedIndexChanged

        ' During loading only the write-back is skipped; the enabling logic at the end still runs
        ' for every index change.
        If Not isSelectNewFixedChComm Then

            Dim fixedChComm As String = listboxFixedCC.SelectedItem
            Dim numModulRele As Integer = 0
            Dim numReleInModul As Integer = 0
            Dim count_CC As Integer = 0
            Dim res As Boolean = True

            ' Guards only against an empty list; the selected item itself is not checked for
            ' Nothing here.
            If listboxFixedCC.Items.Count > 0 Then

                getNumModulRele_NumReleOfListKK(fixedChComm, numModulRele, numReleInModul) ' получаем Номер Блока Реле и Номер Реле, соответствующее выбранному ФИКСИРОВАННОМУ Каналу Управления

                For ibr As Integer = 0 To 6
                    ' Every row whose module number matches in column numReleInModul - 1 is
                    ' updated, e.g. the item for module 2, relay 4 updates column 3 of each row
                    ' holding module 2.
                    If arrRelayModul_SwitchChans(ibr, numReleInModul - 1).numRelayModul = numModulRele Then
                        ' The raw index is stored first and then replaced for the three indices
                        ' whose code differs: 5 becomes 6, 6 becomes 8 and 7 becomes 9; indices 0
                        ' to 4 are stored as they are.
                        arrRelayModul_SwitchChans(ibr, numReleInModul - 1).codeTypeCC = listboxTypeCC.SelectedIndex
                        Select Case listboxTypeCC.SelectedIndex
                            Case 5
                                arrRelayModul_SwitchChans(ibr, numReleInModul - 1).codeTypeCC = 6
                            Case 6
                                arrRelayModul_SwitchChans(ibr, numReleInModul - 1).codeTypeCC = 8
                            Case 7
                                arrRelayModul_SwitchChans(ibr, numReleInModul - 1).codeTypeCC = 9
                        End Select
                    End If
                Next

            End If

        End If

        ' проверка разрешения ввода следующего параметра ТАКР
        If listboxTypeCC.SelectedIndex = 0 Then
            ' Type index 0 locks delay, operating time and the constant-work checkbox, so these
            ' values cannot be edited for that type.
            npdDelayOperationCC.Enabled = False
            npdOperatingTimeCC.Enabled = False
            chbConstWorkCC.Enabled = False
        Else
            ' The operating-time box is enabled only while constant work is unchecked; when it is
            ' checked the box keeps whatever enabled state it had.
            If Not chbConstWorkCC.Checked Then
                npdOperatingTimeCC.Enabled = True
            End If
            npdDelayOperationCC.Enabled = True
            chbConstWorkCC.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Stores the new trip delay in the selected channel's table entry.
    ''' </summary>
    Private Sub SetNewDelayTripFixedCC(ByVal sender As Object, ByVal e As System.EventArgs) Handles npdDelayOperationCC.ValueChanged

        If Not isSelectNewFixedChComm Then

            Dim fixedChComm As String = listboxFixedCC.SelectedItem
            ' Convert.ToInt32 on the control's Decimal value rounds to the nearest integer, with
            ' ties going to the even number.
            Dim newDatControl As Integer = System.Convert.ToInt32(npdDelayOperationCC.Value)
            Dim numModulRele As Integer = 0
            Dim numReleInModul As Integer = 0

            If listboxFixedCC.Items.Count > 0 Then

                getNumModulRele_NumReleOfListKK(fixedChComm, numModulRele, numReleInModul) ' получаем Номер Блока Реле и Номер Реле, соответствующее выбранному ФИКСИРОВАННОМУ Каналу Управления

                For ibr As Integer = 0 To 6
                    If arrRelayModul_SwitchChans(ibr, numReleInModul - 1).numRelayModul = numModulRele Then
                        arrRelayModul_SwitchChans(ibr, numReleInModul - 1).delayTripCC = newDatControl
                        ' Leaving at the first match means only one row is written, and the
                        ' checkbox step below is reached only when no row matched or the list is
                        ' empty.
                        Exit Sub
                    End If
                Next

            End If

            ' When the operating time lies between 1 and 60000, the constant-work checkbox is
            ' cleared.
            If npdOperatingTimeCC.Value >= 1 And npdOperatingTimeCC.Value <= 60000 Then
                chbConstWorkCC.Checked = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Stores the new operating time in the selected channel's table entry.
    ''' </summary>
    Private Sub SetNewOperatingTimeFixedCC(ByVal sender As Object, ByVal e As System.EventArgs) Handles npdOperatingTimeCC.ValueChanged

        If Not isSelectNewFixedChComm Then

            Dim fixedChComm As String = listboxFixedCC.SelectedItem
            Dim newDatControl As Integer = System.Convert.ToInt32(npdOperatingTimeCC.Value)
            Dim numModulRele As Integer = 0
            Dim numReleInModul As Integer = 0

            If listboxFixedCC.Items.Count > 0 Then

                getNumModulRele_NumReleOfListKK(fixedChComm, numModulRele, numReleInModul) ' получаем Номер Блока Реле и Номер Реле, соответствующее выбранному ФИКСИРОВАННОМУ Каналу Управления

                For ibr As Integer = 0 To 6
                    If arrRelayModul_SwitchChans(ibr, numReleInModul - 1).numRelayModul = numModulRele Then
                        ' Unlike the delay handler, there is no early exit, so every row whose
                        ' module number matches in this column receives the value.
                        arrRelayModul_SwitchChans(ibr, numReleInModul - 1).timeWorkCC = newDatControl
                    End If
                Next

            End If

        End If

    End Sub

    ''' <summary>
    ''' Stores the indicator mask of the selected fixed channel into its table entry; no Handles
    ''' clause wires it to a control in this file.
    ''' </summary>
    Private Sub SetNewMaskaForCC(ByVal sender As Object, ByVal e As System.EventArgs)

        If Not isSelectNewFixedChComm Then

            Dim fixedChComm As String = listboxFixedCC.SelectedItem
            Dim maskaForFixedCC As String = ""
            Dim numModulRele As Integer = 0
            Dim numReleInModul As Integer = 0
            Dim fixCCType As String = ""

            If listboxFixedCC.Items.Count > 0 Then

                ' The mask is read through GetMaskaChComm_OfFixedChComm, which takes it from this
                ' same table entry, and is then written into every matching row.
                GetMaskaChComm_OfFixedChComm(fixedChComm, maskaForFixedCC, fixCCType)
                getNumModulRele_NumReleOfListKK(fixedChComm, numModulRele, numReleInModul) ' получаем Номер Блока Реле и Номер Реле, соответствующее выбранному ФИКСИРОВАННОМУ Каналу Управления

                For ibr As Integer = 0 To 6
                    If arrRelayModul_SwitchChans(ibr, numReleInModul - 1).numRelayModul = numModulRele Then
                        arrRelayModul_SwitchChans(ibr, numReleInModul - 1).maskZon200bit = maskaForFixedCC
                    End If
                Next

            End If

        End If

    End Sub

    ' ПРОЦЕДУРА ЗАПОЛНЕНИЯ ПАРАМЕТРАМИ ФИКСИРОВАННОГО КАНАЛА УПРАВЛЕНИЯ
    Private Sub setNewVal_arrRelayModul_SwitchChans(ByVal nameReleCommut As String, ByVal newTypCC As Integer, ByVal newDelayTrippCC As Integer, ByVal newTimeWorkCC As Integer, ByVal newMaska As String, ByVal isFreeCC As Boolean)

        ' Overwrites all fields of the entry named by nameReleCommut, including the occupied flag,
        ' in each row whose module number matches in the column given by the relay number.
        Dim numModulRele As Integer = 0
        Dim numReleInModul As Integer = 0

        ' получаем индексы элемента arrRelayModul_SwitchChans
        getNumModulRele_NumReleOfListKK(nameReleCommut, numModulRele, numReleInModul)

        ' заполняем найденный элемент arrRelayModul_SwitchChans
        For i As Integer = 0 To 6
            ' As in the handlers above, the column is the 1-based relay number minus one, and a
            ' relay number of 0 from the parser would give column -1.
            If arrRelayModul_SwitchChans(i, numReleInModul - 1).numRelayModul = numModulRele Then
                arrRelayModul_SwitchChans(i, numReleInModul - 1).codeTypeCC = newTypCC
                arrRelayModul_SwitchChans(i, numReleInModul - 1).delayTripCC = newDelayTrippCC
                arrRelayModul_SwitchChans(i, numReleInModul - 1).timeWorkCC = newTimeWorkCC
                arrRelayModul_SwitchChans(i, numReleInModul - 1).maskZon200bit = newMaska
                arrRelayModul_SwitchChans(i, numReleInModul - 1).isFree = isFreeCC
            End If
        Next

    End Sub

    ' ПРОЦЕДУРА ЗАПОЛНЕНИЯ ПАРАМЕТРОВ ФИКСИРОВАННЫХ Каналов Управления В ИТОГОВУЮ СТРУКТУРУ
    Private Sub TransfFromTempArrToConfigDateDevice()

        ' заполняем данные о КУ
        Dim numCC_block As Integer = 0 ' это нужно для того, чтобы КУ, привязаным к одному и тому же реле, размещать в разных элементах configDateDevice.sectionChCommut(i)
        ' обнуляем элементы configDateDevice.sectionChCommut(i)
        For i As Integer = 0 To 19
            ' All 20 slots are zeroed and given emptyMaska before packing, so slots beyond the
            ' last occupied entry never keep data from an earlier transfer; isConstTimeWorkCC is
            ' not copied below and stays False.
            configDateDevice.sectionChCommut(i).numRelayModul = 0
            configDateDevice.sectionChCommut(i).numRelayInRelayModul = 0
            configDateDevice.sectionChCommut(i).codeTypeCC = 0
            configDateDevice.sectionChCommut(i).delayTripCC = 0
            configDateDevice.sectionChCommut(i).timeWorkCC = 0
            configDateDevice.sectionChCommut(i).isConstTimeWorkCC = False
            configDateDevice.sectionChCommut(i).maskZon200bit = emptyMaska
        Next

        Dim fixedChComm As String
        Dim numModulRele As Integer
        Dim numReleInModul As Integer

        ' обновляем значения параметров выбранного фиксированного КУ 
        If listboxFixedCC.Items.Count > 0 Then
            ' With no selection the first list item is committed instead, so some entry always
            ' receives the current control values when the list is not empty.
            fixedChComm = listboxFixedCC.SelectedItem
            If fixedChComm Is Nothing Then
                fixedChComm = listboxFixedCC.Items(0)
            End If
            numModulRele = 0
            numReleInModul = 0
            getNumModulRele_NumReleOfListKK(fixedChComm, numModulRele, numReleInModul)

            ' A relay number of 0 or less means the item could not be resolved; the method then
            ' leaves with every configuration slot already cleared, and nothing is packed.
            If numReleInModul > 0 Then
                For i As Integer = 0 To 6
                    If arrRelayModul_SwitchChans(i, numReleInModul - 1).numRelayModul = numModulRele Then
                        ' Same index-to-code mapping as SetNewTypeFixedCC, applied here so the
                        ' type shown on the form is committed even if its change event never wrote
                        ' it.
                        Select Case listboxTypeCC.SelectedIndex
                            Case 5
                                arrRelayModul_SwitchChans(i, numReleInModul - 1).codeTypeCC = 6
                            Case 6
                                arrRelayModul_SwitchChans(i, numReleInModul - 1).codeTypeCC = 8
                            Case 7
                                arrRelayModul_SwitchChans(i, numReleInModul - 1).codeTypeCC = 9
                            Case Else
                                arrRelayModul_SwitchChans(i, numReleInModul - 1).codeTypeCC = listboxTypeCC.SelectedIndex
                        End Select
                        arrRelayModul_SwitchChans(i, numReleInModul - 1).delayTripCC = System.Convert.ToInt32(npdDelayOperationCC.Value)
                        ' An entry marked for constant work gets an operating time of 0 whatever
                        ' the box shows; otherwise the box value is stored.
                        If arrRelayModul_SwitchChans(i, numReleInModul - 1).isConstTimeWorkCC Then
                            arrRelayModul_SwitchChans(i, numReleInModul - 1).timeWorkCC = 0
                        Else
                            arrRelayModul_SwitchChans(i, numReleInModul - 1).timeWorkCC = System.Convert.ToInt32(npdOperatingTimeCC.Value)
                        End If
                        ' Only the first row whose module number matches is updated.
                        Exit For
                    End If
                Next
            Else
                Exit Sub
            End If
        End If

        ' Occupied entries are packed in row order and then relay order into consecutive slots,
        ' e.g. occupied entries (0,1) and (2,3) land in slots 0 and 1, so slot numbers do not
        ' encode the module or relay.
        For ibr As Integer = 0 To 6
            For irl As Integer = 0 To 3
                If arrRelayModul_SwitchChans(ibr, irl).isFree = False Then

                    configDateDevice.sectionChCommut(numCC_block).numRelayModul = arrRelayModul_SwitchChans(ibr, irl).numRelayModul
                    configDateDevice.sectionChCommut(numCC_block).numRelayInRelayModul = arrRelayModul_SwitchChans(ibr, irl).numRelayInRelayModul
                    configDateDevice.sectionChCommut(numCC_block).codeTypeCC = arrRelayModul_SwitchChans(ibr, irl).codeTypeCC
                    configDateDevice.sectionChCommut(numCC_block).delayTripCC = arrRelayModul_SwitchChans(ibr, irl).delayTripCC
                    configDateDevice.sectionChCommut(numCC_block).timeWorkCC = arrRelayModul_SwitchChans(ibr, irl).timeWorkCC
                    configDateDevice.sectionChCommut(numCC_block).maskZon200bit = arrRelayModul_SwitchChans(ibr, irl).maskZon200bit
                    numCC_block += 1

                    ' Packing stops as soon as maxNumChComm entries have been written, and any
                    ' further occupied entries are left out of the configuration.
                    If numCC_block = maxNumChComm Then Exit Sub ' проверка на количество КУ

                End If
            Next
        Next

    End Sub
    ' Функция проверяет принадлежит ли индикаторному каналу в частности ВЕС переданного КУ
    Public Sub ShowChIndLinckNotLinckWithChComm(ByVal mask As String)

        ' Recomputes which of the 200 indicator channels the mask links to, updating only the
        ' colour and flag arrays; ShowChCommLinkChnInd must run afterwards for the buttons to
        ' change.
        Dim strChCommutCalc As String = ""

        ' Both arrays are reset first, so a channel that the previous mask linked but the new one
        ' does not ends up off and unflagged.
        For i As Integer = 0 To 199
            ColorChnIndLinkChComm(i) = colorOff
            ISChnIndLinkChComm(i) = False
        Next

        For i As Integer = 0 To 199

            ' The mask is trimmed before each test, so surrounding spaces in the stored string do
            ' not change the result for channel i (0-based).
            If IsDevLinckPoo(i, Trim(mask)) = True Then
                ColorChnIndLinkChComm(i) = colorSelChnIndOfKeys
                ISChnIndLinkChComm(i) = True
            Else
                ColorChnIndLinkChComm(i) = colorOff
            End If

        Next

    End Sub
    ' Функция Получает Маску индикаторных каналов и Номер Тип Канала Коммутации переданного ФИКСИРОВННОГО канала защиты
    Public Sub GetMaskaChComm_OfFixedChComm(ByVal strFixedChComm As String, ByRef maskChComm As String, ByRef typeChComm_ As String)

        ' Resolves a list item to its stored mask and type code by parsing its module and relay
        ' numbers and reading the matching table entry.
        Dim delayTripChComm As Integer
        Dim numModulRele As Integer = 0
        Dim numReleInModul As Integer = 0
        Dim timeWorkChComm As Integer
        Dim typeChComm As Integer = 0
        delayTripChComm = 0
        timeWorkChComm = 0

        getNumModulRele_NumReleOfListKK(strFixedChComm, numModulRele, numReleInModul)
        maskChComm = ""

        ' Only relay numbers 1 to 4 are looked up; otherwise the mask stays empty and typeChComm_
        ' keeps the value the caller passed in.
        If numReleInModul >= 1 And numReleInModul <= 4 Then
            GetParametrsChComm_OfNumBlokRel_NumRel(numModulRele, numReleInModul, typeChComm, delayTripChComm, timeWorkChComm, maskChComm)
            ' The integer type code is converted to text for the String parameter, e.g. code 8
            ' becomes "8".
            typeChComm_ = typeChComm
        End If

    End Sub
    ' Процедура Передает Тип Канала Коммутации, Задержку Срабатывания и Время Срабатывания переданного ФИКСИРОВАННОГО канала защиты
    Public Sub GetParametrsChComm_OfNumBlokRel_NumRel(ByVal numBlockRele As Integer, ByVal numChCommutRele As Integer, ByRef typeChComm As Integer, ByRef delayTripChComm As Integer, ByRef timeWorkChComm As Integer, ByRef maskChComm As String)

        ' The row is chosen by the module number in column 0 and then read at the requested
        ' column, so the result matches the lookups elsewhere only while all four entries of a row
        ' carry the same module number.
        For ibr As Integer = 0 To 6
            If arrRelayModul_SwitchChans(ibr, 0).numRelayModul = numBlockRele Then
                typeChComm = arrRelayModul_SwitchChans(ibr, numChCommutRele - 1).codeTypeCC
                delayTripChComm = arrRelayModul_SwitchChans(ibr, numChCommutRele - 1).delayTripCC
                timeWorkChComm = arrRelayModul_SwitchChans(ibr, numChCommutRele - 1).timeWorkCC
                maskChComm = arrRelayModul_SwitchChans(ibr, numChCommutRele - 1).maskZon200bit
                ' If no row matches, all four ByRef outputs keep the values the caller passed in.
                Exit For
            End If
        Next

    End Sub
    ' Процедура рисует инд каналы привязанные к выбранному номеру канала коммутации
    Private Sub ListChComm_SeldIndxChang(ByVal sender As Object, ByVal e As System.EventArgs) Handles listboxFixedCC.SelectedIndexChanged
        ' Handles the same listboxFixedCC.SelectedIndexChanged event as
        ' listboxFixedCC_SelectedIndexChanged, so both run on each selection change.
        Dim maskaForFixedCC As String
        Dim fixedChComm As String = listboxFixedCC.SelectedItem
        maskaForFixedCC = ""
        Dim fixCCType As String = ""

        ' With no assigned channels listed, the indicators are repainted from the current colors
        ' without reading any mask.
        If listboxFixedCC.Items.Count <= 0 Then
            ShowChCommLinkChnInd()
            Exit Sub
        End If

        GetMaskaChComm_OfFixedChComm(fixedChComm, maskaForFixedCC, fixCCType)

        ' An empty mask skips the recomputation, so the repaint below shows whatever the colour
        ' array already held.
        If maskaForFixedCC <> "" Then
            ShowChIndLinckNotLinckWithChComm(maskaForFixedCC)
        End If

        ShowChCommLinkChnInd()

    End Sub
    ' Цвет индикаторных каналов
    Public Sub ShowChCommLinkChnInd()

        ' Button CI_n_ always shows array element n - 1, e.g. CI_1_ shows element 0 and CI_200_
        ' shows element 199.
        CI_1_.BackColor = ColorChnIndLinkChComm(0)
        CI_2_.BackColor = ColorChnIndLinkChComm(1)
        CI_3_.BackColor = ColorChnIndLinkChComm(2)
        CI_4_.BackColor = ColorChnIndLinkChComm(3)
        CI_5_.BackColor = ColorChnIndLinkChComm(4)
        CI_6_.BackColor = ColorChnIndLinkChComm(5)
        CI_7_.BackColor = ColorChnIndLinkChComm(6)
        CI_8_.BackColor = ColorChnIndLinkChComm(7)
        CI_9_.BackColor = ColorChnIndLinkChComm(8)
        CI_10_.BackColor = ColorChnIndLinkChComm(9)
        CI_11_.BackColor = ColorChnIndLinkChComm(10)
        CI_12_.BackColor = ColorChnIndLinkChComm(11)
        CI_13_.BackColor = ColorChnIndLinkChComm(12)
        CI_14_.BackColor = ColorChnIndLinkChComm(13)
        CI_15_.BackColor = ColorChnIndLinkChComm(14)
        CI_16_.BackColor = ColorChnIndLinkChComm(15)
        CI_17_.BackColor = ColorChnIndLinkChComm(16)
        CI_18_.BackColor = ColorChnIndLinkChComm(17)
        CI_19_.BackColor = ColorChnIndLinkChComm(18)
        CI_20_.BackColor = ColorChnIndLinkChComm(19)
        CI_21_.BackColor = ColorChnIndLinkChComm(20)
        CI_22_.BackColor = ColorChnIndLinkChComm(21)
        CI_23_.BackColor = ColorChnIndLinkChComm(22)
        CI_24_.BackColor = ColorChnIndLinkChComm(23)
        CI_25_.BackColor = ColorChnIndLinkChComm(24)
        CI_26_.BackColor = ColorChnIndLinkChComm(25)
        CI_27_.BackColor = ColorChnIndLinkChComm(26)
        CI_28_.BackColor = ColorChnIndLinkChComm(27)
        CI_29_.BackColor = ColorChnIndLinkChComm(28)
        CI_30_.BackColor = ColorChnIndLinkChComm(29)
        CI_31_.BackColor = ColorChnIndLinkChComm(30)
        CI_32_.BackColor = ColorChnIndLinkChComm(31)
        CI_33_.BackColor = ColorChnIndLinkChComm(32)
        CI_34_.BackColor = ColorChnIndLinkChComm(33)
        CI_35_.BackColor = ColorChnIndLinkChComm(34)
        CI_36_.BackColor = ColorChnIndLinkChComm(35)
        CI_37_.BackColor = ColorChnIndLinkChComm(36)
        CI_38_.BackColor = ColorChnIndLinkChComm(37)
        CI_39_.BackColor = ColorChnIndLinkChComm(38)
        CI_40_.BackColor = ColorChnIndLinkChComm(39)
        CI_41_.BackColor = ColorChnIndLinkChComm(40)
        CI_42_.BackColor = ColorChnIndLinkChComm(41)
        CI_43_.BackColor = ColorChnIndLinkChComm(42)
        CI_44_.BackColor = ColorChnIndLinkChComm(43)
        CI_45_.BackColor = ColorChnIndLinkChComm(44)
        CI_46_.BackColor = ColorChnIndLinkChComm(45)
        CI_47_.BackColor = ColorChnIndLinkChComm(46)
        CI_48_.BackColor = ColorChnIndLinkChComm(47)
        CI_49_.BackColor = ColorChnIndLinkChComm(48)
        CI_50_.BackColor = ColorChnIndLinkChComm(49)
        CI_51_.BackColor = ColorChnIndLinkChComm(50)
        CI_52_.BackColor = ColorChnIndLinkChComm(51)
        CI_53_.BackColor = ColorChnIndLinkChComm(52)
        CI_54_.BackColor = ColorChnIndLinkChComm(53)
        CI_55_.BackColor = ColorChnIndLinkChComm(54)
        CI_56_.BackColor = ColorChnIndLinkChComm(55)
        CI_57_.BackColor = ColorChnIndLinkChComm(56)
        CI_58_.BackColor = ColorChnIndLinkChComm(57)
        CI_59_.BackColor = ColorChnIndLinkChComm(58)
        CI_60_.BackColor = ColorChnIndLinkChComm(59)
        CI_61_.BackColor = ColorChnIndLinkChComm(60)
        CI_62_.BackColor = ColorChnIndLinkChComm(61)
        CI_63_.BackColor = ColorChnIndLinkChComm(62)
        CI_64_.BackColor = ColorChnIndLinkChComm(63)
        CI_65_.BackColor = ColorChnIndLinkChComm(64)
        CI_66_.BackColor = ColorChnIndLinkChComm(65)
        CI_67_.BackColor = ColorChnIndLinkChComm(66)
        CI_68_.BackColor = ColorChnIndLinkChComm(67)
        CI_69_.BackColor = ColorChnIndLinkChComm(68)
        CI_70_.BackColor = ColorChnIndLinkChComm(69)
        CI_71_.BackColor = ColorChnIndLinkChComm(70)
        CI_72_.BackColor = ColorChnIndLinkChComm(71)
        CI_73_.BackColor = ColorChnIndLinkChComm(72)
        CI_74_.BackColor = ColorChnIndLinkChComm(73)
        CI_75_.BackColor = ColorChnIndLinkChComm(74)
        CI_76_.BackColor = ColorChnIndLinkChComm(75)
        CI_77_.BackColor = ColorChnIndLinkChComm(76)
        CI_78_.BackColor = ColorChnIndLinkChComm(77)
        CI_79_.BackColor = ColorChnIndLinkChComm(78)
        CI_80_.BackColor = ColorChnIndLinkChComm(79)
        CI_81_.BackColor = ColorChnIndLinkChComm(80)
        CI_82_.BackColor = ColorChnIndLinkChComm(81)
        CI_83_.BackColor = ColorChnIndLinkChComm(82)
        CI_84_.BackColor = ColorChnIndLinkChComm(83)
        CI_85_.BackColor = ColorChnIndLinkChComm(84)
        CI_86_.BackColor = ColorChnIndLinkChComm(85)
        CI_87_.BackColor = ColorChnIndLinkChComm(86)
        CI_88_.BackColor = ColorChnIndLinkChComm(87)
        CI_89_.BackColor = ColorChnIndLinkChComm(88)
        CI_90_.BackColor = ColorChnIndLinkChComm(89)
        CI_91_.BackColor = ColorChnIndLinkChComm(90)
        CI_92_.BackColor = ColorChnIndLinkChComm(91)
        CI_93_.BackColor = ColorChnIndLinkChComm(92)
        CI_94_.BackColor = ColorChnIndLinkChComm(93)
        CI_95_.BackColor = ColorChnIndLinkChComm(94)
        CI_96_.BackColor = ColorChnIndLinkChComm(95)
        CI_97_.BackColor = ColorChnIndLinkChComm(96)
        CI_98_.BackColor = ColorChnIndLinkChComm(97)
        CI_99_.BackColor = ColorChnIndLinkChComm(98)
        CI_100_.BackColor = ColorChnIndLinkChComm(99)
        CI_101_.BackColor = ColorChnIndLinkChComm(100)
        CI_102_.BackColor = ColorChnIndLinkChComm(101)
        CI_103_.BackColor = ColorChnIndLinkChComm(102)
        CI_104_.BackColor = ColorChnIndLinkChComm(103)
        CI_105_.BackColor = ColorChnIndLinkChComm(104)
        CI_106_.BackColor = ColorChnIndLinkChComm(105)
        CI_107_.BackColor = ColorChnIndLinkChComm(106)
        CI_108_.BackColor = ColorChnIndLinkChComm(107)
        CI_109_.BackColor = ColorChnIndLinkChComm(108)
        CI_110_.BackColor = ColorChnIndLinkChComm(109)
        CI_111_.BackColor = ColorChnIndLinkChComm(110)
        CI_112_.BackColor = ColorChnIndLinkChComm(111)
        CI_113_.BackColor = ColorChnIndLinkChComm(112)
        CI_114_.BackColor = ColorChnIndLinkChComm(113)
        CI_115_.BackColor = ColorChnIndLinkChComm(114)
        CI_116_.BackColor = ColorChnIndLinkChComm(115)
        CI_117_.BackColor = ColorChnIndLinkChComm(116)
        CI_118_.BackColor = ColorChnIndLinkChComm(117)
        CI_119_.BackColor = ColorChnIndLinkChComm(118)
        CI_120_.BackColor = ColorChnIndLinkChComm(119)
        CI_121_.BackColor = ColorChnIndLinkChComm(120)
        CI_122_.BackColor = ColorChnIndLinkChComm(121)
        CI_123_.BackColor = ColorChnIndLinkChComm(122)
        CI_124_.BackColor = ColorChnIndLinkChComm(123)
        CI_125_.BackColor = ColorChnIndLinkChComm(124)
        CI_126_.BackColor = ColorChnIndLinkChComm(125)
        CI_127_.BackColor = ColorChnIndLinkChComm(126)
        CI_128_.BackColor = ColorChnIndLinkChComm(127)
        CI_129_.BackColor = ColorChnIndLinkChComm(128)
        CI_130_.BackColor = ColorChnIndLinkChComm(129)
        CI_131_.BackColor = ColorChnIndLinkChComm(130)
        CI_132_.BackColor = ColorChnIndLinkChComm(131)
        CI_133_.BackColor = ColorChnIndLinkChComm(132)
        CI_134_.BackColor = ColorChnIndLinkChComm(133)
        CI_135_.BackColor = ColorChnIndLinkChComm(134)
        CI_136_.BackColor = ColorChnIndLinkChComm(135)
        CI_137_.BackColor = ColorChnIndLinkChComm(136)
        CI_138_.BackColor = ColorChnIndLinkChComm(137)
        CI_139_.BackColor = ColorChnIndLinkChComm(138)
        CI_140_.BackColor = ColorChnIndLinkChComm(139)
        CI_141_.BackColor = ColorChnIndLinkChComm(140)
        CI_142_.BackColor = ColorChnIndLinkChComm(141)
        CI_143_.BackColor = ColorChnIndLinkChComm(142)
        CI_144_.BackColor = ColorChnIndLinkChComm(143)
        CI_145_.BackColor = ColorChnIndLinkChComm(144)
        CI_146_.BackColor = ColorChnIndLinkChComm(145)
        CI_147_.BackColor = ColorChnIndLinkChComm(146)
        CI_148_.BackColor = ColorChnIndLinkChComm(147)
        CI_149_.BackColor = ColorChnIndLinkChComm(148)
        CI_150_.BackColor = ColorChnIndLinkChComm(149)
        CI_151_.BackColor = ColorChnIndLinkChComm(150)
        CI_152_.BackColor = ColorChnIndLinkChComm(151)
        CI_153_.BackColor = ColorChnIndLinkChComm(152)
        CI_154_.BackColor = ColorChnIndLinkChComm(153)
        CI_155_.BackColor = ColorChnIndLinkChComm(154)
        CI_156_.BackColor = ColorChnIndLinkChComm(155)
        CI_157_.BackColor = ColorChnIndLinkChComm(156)
        CI_158_.BackColor = ColorChnIndLinkChComm(157)
        CI_159_.BackColor = ColorChnIndLinkChComm(158)
        CI_160_.BackColor = ColorChnIndLinkChComm(159)
        CI_161_.BackColor = ColorChnIndLinkChComm(160)
        CI_162_.BackColor = ColorChnIndLinkChComm(161)
        CI_163_.BackColor = ColorChnIndLinkChComm(162)
        CI_164_.BackColor = ColorChnIndLinkChComm(163)
        CI_165_.BackColor = ColorChnIndLinkChComm(164)
        CI_166_.BackColor = ColorChnIndLinkChComm(165)
        CI_167_.BackColor = ColorChnIndLinkChComm(166)
        CI_168_.BackColor = ColorChnIndLinkChComm(167)
        CI_169_.BackColor = ColorChnIndLinkChComm(168)
        CI_170_.BackColor = ColorChnIndLinkChComm(169)
        CI_171_.BackColor = ColorChnIndLinkChComm(170)
        CI_172_.BackColor = ColorChnIndLinkChComm(171)
        CI_173_.BackColor = ColorChnIndLinkChComm(172)
        CI_174_.BackColor = ColorChnIndLinkChComm(173)
        CI_175_.BackColor = ColorChnIndLinkChComm(174)
        CI_176_.BackColor = ColorChnIndLinkChComm(175)
        CI_177_.BackColor = ColorChnIndLinkChComm(176)
        CI_178_.BackColor = ColorChnIndLinkChComm(177)
        CI_179_.BackColor = ColorChnIndLinkChComm(178)
        CI_180_.BackColor = ColorChnIndLinkChComm(179)
        CI_181_.BackColor = ColorChnIndLinkChComm(180)
        CI_182_.BackColor = ColorChnIndLinkChComm(181)
        CI_183_.BackColor = ColorChnIndLinkChComm(182)
        CI_184_.BackColor = ColorChnIndLinkChComm(183)
        CI_185_.BackColor = ColorChnIndLinkChComm(184)
        CI_186_.BackColor = ColorChnIndLinkChComm(185)
        CI_187_.BackColor = ColorChnIndLinkChComm(186)
        CI_188_.BackColor = ColorChnIndLinkChComm(187)
        CI_189_.BackColor = ColorChnIndLinkChComm(188)
        CI_190_.BackColor = ColorChnIndLinkChComm(189)
        CI_191_.BackColor = ColorChnIndLinkChComm(190)
        CI_192_.BackColor = ColorChnIndLinkChComm(191)
        CI_193_.BackColor = ColorChnIndLinkChComm(192)
        CI_194_.BackColor = ColorChnIndLinkChComm(193)
        CI_195_.BackColor = ColorChnIndLinkChComm(194)
        CI_196_.BackColor = ColorChnIndLinkChComm(195)
        CI_197_.BackColor = ColorChnIndLinkChComm(196)
        CI_198_.BackColor = ColorChnIndLinkChComm(197)
        CI_199_.BackColor = ColorChnIndLinkChComm(198)
        CI_200_.BackColor = ColorChnIndLinkChComm(199)

    End Sub
    ' Процедура меняет цвет у индикаторного канала и выводит список связанных с ним КУ
    Private Sub ClickOfChComm(ByVal sender As Object, ByVal e As System.EventArgs) Handles CI_1_.Click, CI_2_.Click, CI_3_.Click, CI_4_.Click, CI_5_.Click, CI_6_.Click, CI_7_.Click, CI_8_.Click _
, CI_9_.Click, CI_10_.Click, CI_11_.Click, CI_12_.Click, CI_13_.Click, CI_14_.Click, CI_15_.Click, CI_16_.Click, CI_17_.Click, CI_18_.Click, CI_19_.Click, CI_20_.Click, CI_21_.Click, CI_22_.Click, CI_23_.Click _
, CI_24_.Click, CI_25_.Click, CI_26_.Click, CI_27_.Click, CI_28_.Click, CI_29_.Click, CI_30_.Click, CI_31_.Click, CI_32_.Click, CI_33_.Click, CI_34_.Click, CI_35_.Click, CI_36_.Click, CI_37_.Click, CI_38_.Click, CI_39_.Click _
, CI_40_.Click, CI_41_.Click, CI_42_.Click, CI_43_.Click, CI_44_.Click, CI_45_.Click, CI_46_.Click, CI_47_.Click, CI_48_.Click, CI_49_.Click, CI_50_.Click, CI_51_.Click, CI_52_.Click, CI_53_.Click, CI_54_.Click, CI_55_.Click _
, CI_56_.Click, CI_57_.Click, CI_58_.Click, CI_59_.Click, CI_60_.Click, CI_61_.Click, CI_62_.Click, CI_63_.Click, CI_64_.Click, CI_65_.Click, CI_66_.Click, CI_67_.Click, CI_68_.Click, CI_69_.Click, CI_70_.Click, CI_71_.Click _
, CI_72_.Click, CI_73_.Click, CI_74_.Click, CI_75_.Click, CI_76_.Click, CI_77_.Click, CI_78_.Click, CI_79_.Click, CI_80_.Click, CI_81_.Click, CI_82_.Click, CI_83_.Click, CI_84_.Click, CI_85_.Click, CI_86_.Click, CI_87_.Click _
, CI_88_.Click, CI_89_.Click, CI_90_.Click, CI_91_.Click, CI_92_.Click, CI_93_.Click, CI_94_.Click, CI_95_.Click, CI_96_.Click, CI_97_.Click, CI_98_.Click, CI_99_.Click, CI_100_.Click, CI_101_.Click, CI_102_.Click, CI_103_.Click _
, CI_104_.Click, CI_105_.Click, CI_106_.Click, CI_107_.Click, CI_108_.Click, CI_109_.Click, CI_110_.Click, CI_111_.Click, CI_112_.Click, CI_113_.Click, CI_114_.Click, CI_115_.Click, CI_116_.Click, CI_117_.Click _
, CI_118_.Click, CI_119_.Click, CI_120_.Click, CI_121_.Click, CI_122_.Click, CI_123_.Click, CI_124_.Click, CI_125_.Click, CI_126_.Click, CI_127_.Click, CI_128_.Click, CI_129_.Click, CI_130_.Click, CI_131_.Click _
, CI_132_.Click, CI_133_.Click, CI_134_.Click, CI_135_.Click, CI_136_.Click, CI_137_.Click, CI_138_.Click, CI_139_.Click, CI_140_.Click, CI_141_.Click, CI_142_.Click, CI_143_.Click, CI_144_.Click, CI_145_.Click _
, CI_146_.Click, CI_147_.Click, CI_148_.Click, CI_149_.Click, CI_150_.Click, CI_151_.Click, CI_152_.Click, CI_153_.Click, CI_154_.Click, CI_155_.Click, CI_156_.Click, CI_157_.Click, CI_158_.Click, CI_159_.Click _
, CI_160_.Click, CI_161_.Click, CI_162_.Click, CI_163_.Click, CI_164_.Click, CI_165_.Click, CI_166_.Click, CI_167_.Click, CI_168_.Click, CI_169_.Click, CI_170_.Click, CI_171_.Click, CI_172_.Click, CI_173_.Click _
, CI_174_.Click, CI_175_.Click, CI_176_.Click, CI_177_.Click, CI_178_.Click, CI_179_.Click, CI_180_.Click, CI_181_.Click, CI_182_.Click, CI_183_.Click, CI_184_.Click, CI_185_.Click, CI_186_.Click, CI_187_.Click _
, CI_188_.Click, CI_189_.Click, CI_190_.Click, CI_191_.Click, CI_192_.Click, CI_193_.Click, CI_194_.Click, CI_195_.Click, CI_196_.Click, CI_197_.Click, CI_198_.Click, CI_199_.Click, CI_200_.Click

        ' The channel index comes from the button caption, which must be its decimal number;
        ' caption "12" gives index 11.
        Dim indxChComm As Integer = CInt(DirectCast(sender, System.Windows.Forms.Button).Text) - 1

        ' A click on a selected button restores its linked or unlinked colour, and a click on any
        ' other button selects it; the colour array is updated too so a later repaint keeps the
        ' change.
        If DirectCast(sender, System.Windows.Forms.Button).BackColor = colorSel Then
            If ISChnIndLinkChComm(indxChComm) Then
                ' A channel flagged by the last mask calculation returns to the linked colour
                ' rather than plain off.
                DirectCast(sender, System.Windows.Forms.Button).BackColor = colorSelChnIndOfKeys
                ColorChnIndLinkChComm(indxChComm) = colorSelChnIndOfKeys
            Else
                DirectCast(sender, System.Windows.Forms.Button).BackColor = colorOff
                ColorChnIndLinkChComm(indxChComm) = colorOff
            End If
        Else
            DirectCast(sender, System.Windows.Forms.Button).BackColor = colorSel
            ColorChnIndLinkChComm(indxChComm) = colorSel
        End If

        ' The list of fixed channels linked to the clicked indicator is rebuilt from scratch on
        ' every click, whether the button was selected or deselected.
        listChComLinkChnInd.Items.Clear()
        For i As Integer = 0 To listboxFixedCC.Items.Count - 1
            Dim fixedChComm As String = listboxFixedCC.Items.Item(i)
            Dim maskaForFixedCC As String = ""
            Dim maskaForFixedCC_ As String = ""

            ' Only the mask is used here; the type text from the third argument is ignored.
            GetMaskaChComm_OfFixedChComm(fixedChComm, maskaForFixedCC, maskaForFixedCC_)

            ' The same 0-based channel index and trimmed mask test as
            ' ShowChIndLinckNotLinckWithChComm decide whether this fixed channel is linked to the
            ' clicked indicator.
            If IsDevLinckPoo(CInt(DirectCast(sender, System.Windows.Forms.Button).Text - 1), Trim(maskaForFixedCC)) Then

                ' Only the first five characters of the item text are listed.
                listChComLinkChnInd.Items.Add(Mid(listboxFixedCC.Items(i), 1, 5))

            End If
        Next

    End Sub

#End Region

End Class
