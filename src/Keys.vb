' Manages the key table of one device in a grid, keysZone, whose columns hold the key code (0),
' system number (1), number in the device (2), owner (3), type text (4), key ID (5) and portal
' code (6). Keys are added in one of three ways: typed by hand, typed as a portal code, or read
' one after another from the connected device through a text file it writes. Existing rows can
' also be edited or deleted. Shared flags record which mode is active and where a batch of new
' rows starts, and recTablKeys keeps the values a row had before an edit. okEditKey_MouseDown
' validates the entered key against the grid and the device configuration, then builds INSERT or
' UPDATE text. cancelEditKey_MouseDown either removes the rows that were added or restores the
' saved values. Both paths end in a reset of the buttons, so newKey_Click or changeKey_Click must
' come before either of them.
Imports conf_Mitavik_KP.PrjConstants
Imports System.IO
Public Class Keys

    ' Матрица присутствовавших ключей
    Dim keysCtrl(,) As String
    Dim keysPA(,) As String

    ' Кол-во присутствовавших ключей
    Dim countKeyWas As Integer = 0

    ''' <summary>
    ''' When False (portal input), the character check in okEditKey_MouseDown accepts digits only;
    ''' when True, it also accepts hex letters A–F and a–f.
    ''' </summary>
    Dim isPressBtnInput As Boolean = True

    ''' <summary>
    ''' When True, okEditKey_MouseDown passes the typed ID through transCodePortal and stores the
    ''' result in column 6 of the last row.
    ''' </summary>
    Dim isPressBtnCodePortal As Boolean = False

    ''' <summary>
    ''' True only in add mode, after newKey_Click. It chooses INSERT over UPDATE text, makes the
    ''' save loop run to the last row, and makes cancel remove rows instead of restoring old values.
    ''' </summary>
    Dim isPressNewKey As Boolean
    ''' <summary>
    ''' Count of rows treated as shown after type filtering. Zero disables change and delete,
    ''' deletion decrements it, and each INSERT built in okEditKey_MouseDown increments it and uses
    ''' it as the system number.
    ''' </summary>
    Dim maxOrdNumRowOnScreen As Integer = 0
    ''' <summary>
    ''' Index of the row that was selected when newKey_Click ran; cancel puts the current cell back
    ''' on this row.
    ''' </summary>
    Dim nTKeySelect As Integer = 0

    ''' <summary>
    ''' Highest column 2 value found at load; OutInfoKeyInTablKey overwrites it with the row count.
    ''' </summary>
    Dim maxNumInDev As Integer = 0
    ''' <summary>
    ''' Set by manual and portal input; cancel then removes only the selected row.
    ''' </summary>
    Dim isPressInput As Boolean

    ''' <summary>
    ''' Element 0 holds the owner and element 1 holds the key ID of the row being edited. Cancel
    ''' writes them back, and okEditKey_MouseDown builds UPDATE text only when one of them differs
    ''' from the grid.
    ''' </summary>
    Dim recTablKeys(1) As String

    ''' <summary>
    ''' Set to False around programmatic moves of the current cell and to True once they are done.
    ''' </summary>
    Dim isExitEditRowK As Boolean = False
    ''' <summary>
    ''' Written into the query text as the device code filtering Зоны.
    ''' </summary>
    Public codeDev As Integer

    ''' <summary>
    ''' Holds one of the four constants below, or 0 after cancel. okEditKey_MouseDown enforces the
    ''' 12-character length for pressInput and pressChange, and skips portal recomputation for
    ''' pressInputViaDevice.
    ''' </summary>
    Dim attribPressInputOrCodePortal As Integer = 0
    Private Const pressInput As Integer = 1
    Private Const pressChange As Integer = 10
    Private Const pressCodePortal As Integer = 20
    Private Const pressInputViaDevice As Integer = 30
    ''' <summary>
    ''' Index of the first row to save. For device input it is the row count before reading, so
    ''' cancel removes from here to the end and saving starts here; otherwise okEditKey_MouseDown
    ''' sets it to the current row.
    ''' </summary>
    Dim numKeyInTable As Integer = 0
    Dim isInputKeyViaDev As Boolean = False

    Public Sub inputValueKey_Click(sender As Object, e As EventArgs)
        readValueKey.Enabled = False
    End Sub

    Public Sub cancelEditKey_Click(sender As Object, e As EventArgs)
        inputValueKey.Visible = False
        readValueKey.Visible = False
        inputCodePortal.Visible = False
    End Sub

    ''' <summary>
    ''' Resets the mode flags and counters each time the form loads, then counts the rows to be
    ''' shown. Example: types Управления, Точка Доступа, Управления with device numbers 3, 7, 5 give
    ''' maxNumInDev 7 and maxOrdNumRowOnScreen 2, and the middle row is hidden.
    ''' </summary>
    Public Sub Keys_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ir As Integer
        countKeyWas = 0
        endBttnPrsExtForm = 0
        isInputKeyViaDev = False
        isPressInput = False
        isPressNewKey = False
        maxOrdNumRowOnScreen = 0
        maxNumInDev = 0

        ' With the type group shown, access-point rows start hidden while the highest device
        ' number is still taken over all rows; without the group, every row counts.
        If grpTypeKey.Visible Then
            For ir = 0 To keysZone.RowCount - 1
                If keysZone.Item(2, ir).Value > maxNumInDev Then
                    maxNumInDev = keysZone.Item(2, ir).Value
                End If
                If keysZone.Item(4, ir).Value = "Точка Доступа" Then
                    keysZone.Rows(ir).Visible = False
                Else
                    maxOrdNumRowOnScreen = maxOrdNumRowOnScreen + 1
                End If
            Next

        Else
            maxOrdNumRowOnScreen = keysZone.RowCount
            maxNumInDev = maxOrdNumRowOnScreen
        End If

        ' The portal code box is filled from row 0 even when that row is hidden, and only if its
        ' column 6 is not "0" or empty.
        If maxOrdNumRowOnScreen = 0 Then
            changeKey.Enabled = False
            btnDelKey.Enabled = False
        Else
            If Not (keysZone.Rows(0).Cells(6).Value = "0" Or keysZone.Rows(0).Cells(6).Value = "") Then
                idKeyCodePortal.Text = keysZone.Rows(0).Cells(6).Value

            End If
        End If

        ' Tooltips are set only on rows present at load; rows added later get none here.
        For ir = 0 To keysZone.RowCount - 1
            keysZone.Rows(ir).Cells(2).ToolTipText = "Порядковый номер ключа в приборе"
            keysZone.Rows(ir).Cells(3).ToolTipText = "Собственник ключа - человек за которым закреплен ключ"
            keysZone.Rows(ir).Cells(4).ToolTipText = "Тип ключа: ключ управления или доступа"
            keysZone.Rows(ir).Cells(5).ToolTipText = "Значение идентифицирующее ключ и хранящееся в нём"
        Next
    End Sub

    ''' <summary>
    ''' Appends one grid row per second-dimension index of keysCtrl and copies columns 0 to 5. A
    ''' type value of 0 becomes Управления and any other value becomes Точка Доступа. Values are
    ''' written by index I, so rows line up with the array only when the grid starts empty; with no
    ''' array it returns at once.
    ''' </summary>
    Public Sub asa()
        Dim I As Integer
        ' Unit сетки, юнит для сетки Ключей.
        If keysCtrl Is Nothing Then
            Return
        End If
        For I = 0 To UBound(keysCtrl, 2)
            keysZone.Rows.Add()
            keysZone.Item(0, I).Value = keysCtrl(0, I)
            keysZone.Item(1, I).Value = keysCtrl(1, I)
            keysZone.Item(2, I).Value = keysCtrl(2, I)
            keysZone.Item(3, I).Value = keysCtrl(3, I)
            If keysCtrl(4, I) = 0 Then
                keysZone.Item(4, I).Value = "Управления"
            Else
                keysZone.Item(4, I).Value = "Точка Доступа"
            End If
            keysZone.Item(5, I).Value = keysCtrl(5, I)
        Next
    End Sub


    ''' <summary>
    ''' Starts manual entry of one key. It takes the next free device number, refuses at 257 (full),
    ''' returns silently at -1 (no free number up to 256), and appends an editable row. Example:
    ''' with 3 rows numbered 1, 2, 5 the new row gets system number 4 and a device number of 6 or
    ''' above.
    ''' </summary>
    Public Sub inputValueKey_Click_1(sender As Object, e As EventArgs) Handles inputValueKey.Click

        Dim maxOrdNumKeyInDev As Integer
        maxOrdNumKeyInDev = FindMinNumbFreeKey()
        If maxOrdNumKeyInDev > 256 Then
            MsgBox(" Внимание! Максимальное число ключей 256. Уже используется максимальное число ключей, 256!", vbCritical, "Внимание!")
            Exit Sub
        ElseIf maxOrdNumKeyInDev < 0 Then
            Exit Sub
        End If
        ' Clearing countKeyWas stops okEditKey_MouseDown from jumping to a device-batch row, and
        ' disabling the other input buttons keeps one input mode per add.
        isPressBtnCodePortal = False
        countKeyWas = 0
        inputCodePortal.Enabled = False
        inputViaDevice.Enabled = False
        isInputKeyViaDev = False
        attribPressInputOrCodePortal = pressInput
        Dim recset As String = ""
        isPressBtnInput = True
        recset = " SELECT Ключи.НомерКлючаВПриборе FROM Ключи where Ключи.КодЗоны in (SELECT Зоны.КодЗоны FROM Зоны WHERE КодПрибора = " + codeDev.ToString() + ") ORDER BY Ключи.НомерКлючаВПриборе"
        isInputKeyViaDev = False
        isPressInput = True
        inputValueKey.Enabled = False
        readValueKey.Enabled = False
        okEditKey.Enabled = True
        cancelEditKey.Enabled = True

        ' The new row is appended last and made current; isKeyUse leaves the current row out.
        ' The twelve zeros are a placeholder of the required length, and BeginEdit(True) selects
        ' it so typing replaces it.
        keysZone.Rows.Add()
        ' Column 1 takes the row count after the add, so the new row is numbered one past the
        ' existing rows.
        keysZone.Item(1, keysZone.RowCount - 1).Value = keysZone.RowCount
        keysZone.Item(2, keysZone.RowCount - 1).Value = maxOrdNumKeyInDev
        keysZone.Item(3, keysZone.RowCount - 1).Value = " "
        If typeKey_Control.Checked = True Then
            keysZone.Item(4, keysZone.RowCount - 1).Value = "Управления"
        Else
            keysZone.Item(4, keysZone.RowCount - 1).Value = "Точка Доступа"
        End If

        keysZone.Item(5, keysZone.RowCount - 1).Value = "000000000000"
        keysZone.Columns(3).ReadOnly = False
        keysZone.Columns(5).ReadOnly = False
        keysZone.CurrentCell = keysZone.Item(5, keysZone.RowCount - 1)
        keysZone.BeginEdit(True)
        isExitEditRowK = True
    End Sub


    ''' <summary>
    ''' Opens fileTMCode in pathToFile with code page 1251 and scans line by line. It returns the
    ''' text after the first "0x" found, or "" when no line has one. Example: the line
    ''' "ID=0x0000ABCD1201" gives InStr 4, so Mid starts at 6 and returns "0000ABCD1201".
    ''' </summary>
    Private Function ReadIDKeyInFileDevice(pathToFile As String) As String
        Dim numCaracterID As Integer

        Dim line As String = ""
        Dim sline As String = ""
        Dim id As String
        sline = ""
        numCaracterID = 0
        OpenFileDialogReadKey.FileName = fileTMCode
        OpenFileDialogReadKey.DefaultExt = "txt"
        OpenFileDialogReadKey.Filter = "Text files (*.txt)|*.txt"

        ' The dialog is never shown; its FileName and InitialDirectory only carry the path that
        ' the StreamReader opens.
        OpenFileDialogReadKey.InitialDirectory = pathToFile
        Try
            Using sr As New StreamReader(OpenFileDialogReadKey.InitialDirectory + "\" + OpenFileDialogReadKey.FileName, System.Text.Encoding.GetEncoding(1251))
                Do
                    line = sr.ReadLine
                    If line Is Nothing Then
                        line = ""
                        id = ""
                        Return id
                    End If
                    numCaracterID = InStr(line, "0x")
                    If numCaracterID <> 0 Then
                        sline = Mid(Trim(line), numCaracterID + 2)
                        id = sline
                        Return id
                    End If
                Loop
            End Using
        Catch ex As Exception
            MsgBox("Прибор не подключён (или ошибка чтения ID ключа из файла)! ", vbCritical, "Внимание!")
            Me.Close()
        End Try
        line = ""
        Return ""
    End Function

    ' === сервис. Процедура выводит в таблицу ключей ключ
    Sub OutInfoKeyInTablKey(newKey As String)
        Dim recset As String = " SELECT Ключи.НомерКлючаВПриборе FROM Ключи where Ключи.КодЗоны in (SELECT Зоны.КодЗоны FROM Зоны WHERE КодПрибора = " + codeDev.ToString() + ") ORDER BY Ключи.НомерКлючаВПриборе"
        keysZone.Rows.Add()
        ' maxOrdNumRowOnScreen is not changed here, and column 2 takes the row count after the
        ' add: with 4 rows before, the new row gets device number 5.
        keysZone.Item(1, keysZone.RowCount - 1).Value = maxOrdNumRowOnScreen + 1
        maxNumInDev = keysZone.RowCount
        keysZone.Item(2, keysZone.RowCount - 1).Value = maxNumInDev
        keysZone.Item(3, keysZone.RowCount - 1).Value = " "
        If typeKey_Control.Checked = True Then
            keysZone.Item(4, keysZone.RowCount - 1).Value = "Управления"
        Else
            keysZone.Item(4, keysZone.RowCount - 1).Value = "Точка Доступа"
        End If

        keysZone.Item(5, keysZone.RowCount - 1).Value = "000000000000"
        keysZone.Item(6, keysZone.RowCount - 1).Value = newKey
        ' Mid from Length-1 for 2 characters takes the last two characters of the ID.
        If Mid(newKey, newKey.Length - 1, 2) = "01" Then
            keysZone.Item(5, keysZone.RowCount - 1).Value = ReTransCodePortal(newKey)
        Else
            keysZone.Item(5, keysZone.RowCount - 1).Value = newKey
        End If
        keysZone.Columns(3).ReadOnly = False
        keysZone.Columns(5).ReadOnly = False
        ' BeginEdit followed by EndEdit commits the new values. The current cell then moves to the
        ' new key column, and a failed move is ignored.
        keysZone.BeginEdit(True)
        isExitEditRowK = False
        keysZone.EndEdit()
        Try
            keysZone.CurrentCell = keysZone.Rows(keysZone.RowCount - 1).Cells(5)
        Catch ex As Exception
        End Try
        isExitEditRowK = True
    End Sub

    Public Sub readValueKey_Click(sender As Object, e As EventArgs) Handles readValueKey.Click
    End Sub

    ''' <summary>
    ''' Shows only control keys and hides access-point rows. It puts the cursor in the key column of
    ''' the first shown row and starts editing there, then enables change and delete only if some
    ''' row is shown. With the type group hidden, the count stays 0 and both buttons are disabled.
    ''' </summary>
    Public Sub typeKey_Control_Click(sender As Object, e As EventArgs) Handles typeKey_Control.Click
        Dim ir As Integer
        Dim gg0 As Boolean = True
        Dim focusSet As Boolean = False


        ' конфигурация таблиц
        maxOrdNumRowOnScreen = 0
        If grpTypeKey.Visible Then
            For ir = 0 To keysZone.RowCount - 1
                If keysZone.Item(4, ir).Value = "Точка Доступа" Then
                    keysZone.Rows(ir).Visible = False
                Else
                    maxOrdNumRowOnScreen = maxOrdNumRowOnScreen + 1
                    keysZone.Rows(ir).Visible = True
                    If focusSet = False Then
                        keysZone.CurrentCell = keysZone.Item(5, ir)
                        keysZone.BeginEdit(True)
                        focusSet = True
                    End If
                End If
            Next
        End If
        If maxOrdNumRowOnScreen = 0 Then
            changeKey.Enabled = False
            btnDelKey.Enabled = False
        Else
            changeKey.Enabled = True
            btnDelKey.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of typeKey_Control_Click: shows only access-point keys and hides control keys.
    ''' </summary>
    Public Sub typeKey_PointAccess_Click(sender As Object, e As EventArgs) Handles typeKey_PointAccess.Click
        Dim ir As Integer
        Dim gg0 As Boolean = True
        Dim focusSet As Boolean = False

        maxOrdNumRowOnScreen = 0
        If grpTypeKey.Visible Then
            For ir = 0 To keysZone.RowCount - 1
                If keysZone.Item(4, ir).Value = "Управления" Then
                    keysZone.Rows(ir).Visible = False
                Else
                    maxOrdNumRowOnScreen = maxOrdNumRowOnScreen + 1
                    keysZone.Rows(ir).Visible = True
                    If focusSet = False Then
                        keysZone.CurrentCell = keysZone.Item(5, ir)
                        keysZone.BeginEdit(True)
                        focusSet = True
                    End If
                End If
            Next
        End If
        If maxOrdNumRowOnScreen = 0 Then
            changeKey.Enabled = False
            btnDelKey.Enabled = False
        Else
            changeKey.Enabled = True
            btnDelKey.Enabled = True
        End If
    End Sub

    ' Процедура нажата кнопка "Удалить ключ"
    Private Sub btnDelKey_Click(sender As Object, e As EventArgs) Handles btnDelKey.Click
        Dim numparam As UInteger
        Dim result As MsgBoxResult
        Dim strSQL As String = ""
        Dim delRec As Integer
        numparam = 0

        result = MsgBox("ВНИМАНИЕ!  При удалении ключа, его параметры будут удалены из базы и восстановить их будет невозможно!     Продолжить удаление ключа?",
                      MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Внимание!")
        If result = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        ' Checked after the prompt, so an empty grid still shows the question before returning.
        If keysZone.RowCount = 0 Then
            Exit Sub
        End If
        numparam = keysZone.Item(0, keysZone.CurrentRow.Index).Value
        If delRec = 0 Then

            keysZone.Rows.Remove(keysZone.CurrentRow)
        End If
        ' меняет главный счетчик на экране
        maxOrdNumRowOnScreen = maxOrdNumRowOnScreen - 1
        maxNumInDev = maxNumInDev - 1

        If maxOrdNumRowOnScreen = 0 Then
            changeKey.Enabled = False
            btnDelKey.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Starts editing the current row. It saves the owner and ID for cancel and comparison, unlocks
    ''' the owner and key columns, reopens the current cell for editing, and locks the type group so
    ''' the filter cannot change mid-edit.
    ''' </summary>
    Private Sub changeKey_Click(sender As Object, e As EventArgs) Handles changeKey.Click
        isExitEditRowK = True
        If maxOrdNumRowOnScreen = 0 Then
            Exit Sub
        End If
        isPressNewKey = False
        ' An earlier portal input must not carry over: the edit takes hex letters and is not
        ' converted as a portal code.
        isPressBtnCodePortal = False
        isPressBtnInput = True
        changeKey.Enabled = False
        btnDelKey.Enabled = False
        newKey.Enabled = False
        okEditKey.Enabled = True
        cancelEditKey.Enabled = True
        recTablKeys(0) = keysZone.Item(3, keysZone.CurrentRow.Index).Value
        recTablKeys(1) = keysZone.Item(5, keysZone.CurrentRow.Index).Value
        keysZone.Columns(3).ReadOnly = False
        keysZone.Columns(5).ReadOnly = False
        ' Re-assigning the current cell to itself before BeginEdit puts that same cell into edit
        ' mode.
        keysZone.CurrentCell = keysZone.Item(keysZone.CurrentCell.ColumnIndex, keysZone.CurrentRow.Index)
        keysZone.BeginEdit(True)
        If grpTypeKey.Visible Then
            grpTypeKey.Enabled = False
        End If
        attribPressInputOrCodePortal = pressChange
    End Sub

    ''' <summary>
    ''' Enters add mode without adding a row. It only offers the three input choices; the row comes
    ''' from whichever choice is pressed next. SelectedRows(0) needs a selected row whenever rows
    ''' are counted.
    ''' </summary>
    Private Sub newKey_Click(sender As Object, e As EventArgs) Handles newKey.Click
        isInputKeyViaDev = False
        isPressInput = False
        inputCodePortal.Enabled = True
        nTKeySelect = 0
        If maxOrdNumRowOnScreen > 0 And keysZone.RowCount > 0 Then
            nTKeySelect = keysZone.SelectedRows(0).Index
        End If
        isPressNewKey = True
        cancelEditKey.Enabled = True
        changeKey.Enabled = False
        btnDelKey.Enabled = False
        newKey.Enabled = False
        inputViaDevice.Enabled = True
        inputValueKey.Visible = True
        inputCodePortal.Visible = True
        inputViaDevice.Visible = True
        If grpTypeKey.Visible Then
            grpTypeKey.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' In add mode, a device batch loses every row from numKeyInTable to the end, and manual or
    ''' portal input loses the selected row. If no input was chosen, nothing is removed. In edit
    ''' mode, the saved owner and ID are written back. Example: 4 rows before a device batch that
    ''' read 2 keys gives RowCount 6, so indexes 5 and 4 are removed.
    ''' </summary>
    Private Sub cancelEditKey_MouseDown(sender As Object, e As MouseEventArgs) Handles cancelEditKey.MouseDown
        Dim maxOrdNumKeyInDev As Integer

        attribPressInputOrCodePortal = 0
        isExitEditRowK = False
        If isPressNewKey = True Then
            If isPressInput = True Or isInputKeyViaDev Then
                If isInputKeyViaDev Then
                    ' Rows are removed from the end downward so the remaining indexes do not shift
                    ' during the loop.
                    For maxOrdNumKeyInDev = keysZone.RowCount - 1 To numKeyInTable Step -1
                        keysZone.Rows.RemoveAt(maxOrdNumKeyInDev)
                    Next
                ElseIf isPressInput Then
                    keysZone.Rows.RemoveAt(keysZone.SelectedRows(0).Index)
                End If
                If (Not keysZone Is Nothing And maxOrdNumRowOnScreen > 0) Then
                    keysZone.CurrentCell = keysZone.Item(keysZone.CurrentCell.ColumnIndex, nTKeySelect)
                End If
            End If

        Else
            keysZone.Item(3, keysZone.CurrentRow.Index).Value = recTablKeys(0)
            keysZone.Item(5, keysZone.CurrentRow.Index).Value = recTablKeys(1)
        End If
        ForSub_cancelEditKey_MouseDow()
    End Sub

    'Ветка для подп. cancelEditKey_MouseDown()
    Private Sub ForSub_cancelEditKey_MouseDow()
        newKey.Enabled = True
        If maxOrdNumRowOnScreen > 0 And keysZone.RowCount > 0 Then
            changeKey.Enabled = True
            btnDelKey.Enabled = True
        End If
        okEditKey.Enabled = False
        cancelEditKey.Enabled = False
        inputValueKey.Visible = False
        inputCodePortal.Visible = False
        inputViaDevice.Visible = False
        readValueKey.Visible = False
        inputValueKey.Enabled = True
        If grpTypeKey.Visible Then
            grpTypeKey.Enabled = True
        End If
        keysZone.Columns(3).ReadOnly = True
        keysZone.Columns(5).ReadOnly = True
        isExitEditRowK = False
    End Sub

    ' функция - проверяет наличие переданного кода в массиве ключей
    ' присутствующих в приборе
    Private Function isKeyUseInArray(inputIDKey As String) As Boolean
        Dim NumKey As Integer = 0
        Dim icL As Integer

        For icL = 0 To configDateDevice.sectionTM.Length - 1
            If inputIDKey = configDateDevice.sectionTM(icL).keyID Then
                NumKey = 1
                Return True
            End If
        Next
        Return False
    End Function


    ' Процедура проверяет по маске 000000000000 (для цифробуквенного ввода) или
    ' по маске 000000000001 (для ключа-Портала) наличие данного ключа в таблице с ключами.
    '  Если такой же ключ найден, то функция возвращает True, иначе False.
    Private Function isKeyUse(inputIDKey As String) As Boolean
        Dim NumKey As Integer = 0
        Dim icL As Integer
        ' The current row, whose code is being checked, is skipped so it does not match itself;
        ' with fewer than two rows nothing is compared.
        If keysZone.RowCount >= 2 Then
            NumKey = 0
            For icL = 0 To keysZone.RowCount - 1
                If icL <> keysZone.CurrentRow.Index AndAlso inputIDKey = keysZone.Item(5, icL).Value Then
                    NumKey = 1
                    Return True
                End If
            Next
        End If
        Return False
    End Function

    ''' <summary>
    '''  Процедура по нажатии на кнопку "Применить" проверяет есть ли в базе данных ключ, такой-же как вновь вводимый
    ''' </summary>
    Private Sub okEditKey_MouseDown(sender As Object, e As MouseEventArgs) Handles okEditKey.MouseDown

        Dim numkey As Integer
        Dim codeZone As Integer
        Dim codeRazd As Integer
        Dim user As Integer
        Dim familiq As String
        Dim vKey As String
        Dim vKeyPortal As String

        Dim codeKey As Integer
        Dim OrdNumKeyWariant As Integer
        Dim OrdNumKeyInDevice As Integer
        Dim countKeySave As Integer
        Dim flagKey As Boolean
        Dim sqlstr As String = ""
        Dim numparam As Integer

        Dim bdKeyMain As Boolean
        Dim bdKeyABCDEF As Boolean
        Dim bdKeyabcdefLow As Boolean
        Dim symb As String
        Dim ii As Integer
        Dim ficl As String
        Dim ficlPblic As String
        ' After a device batch, the pending edit is committed and the current cell moves to the
        ' first row of the batch, so the checks below start from that row.
        If countKeyWas > 0 Then
            keysZone.Update()
            keysZone.EndEdit()
            keysZone.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Try
                isExitEditRowK = False
                keysZone.CurrentCell = keysZone.Rows(countKeyWas).Cells(5)
            Catch ex As Exception

            End Try
            isExitEditRowK = True
        End If

        vKeyPortal = "0"
        If keysZone.CurrentRow Is Nothing Then
            ' Устанавливаем новое состояние кнопок
            setNewStateBtns()
            Exit Sub
        End If
        ' Only a length below 12 is refused here; longer input passes this test.
        If ((attribPressInputOrCodePortal = pressInput) Or
        ((attribPressInputOrCodePortal = pressChange) And (keysZone.Item(6, keysZone.CurrentRow.Index).Value = "0" Or keysZone.Item(6, keysZone.CurrentRow.Index).Value = ""))) AndAlso
        (keysZone.Item(5, keysZone.CurrentRow.Index).Value.Length < 12) Then
            MsgBox("ВНИМАНИЕ!  Длина ключа должна быть ровно 12 символов.", vbQuestion, "Длина ключа слишком мала!")
            Exit Sub
        End If
        If isKeyUse(keysZone.Item(5, keysZone.CurrentRow.Index).Value) = True Then
            MsgBox("Внимание! Ключ уже используется в приборе! Пожалуйста, введите другой ключ или нажмите 'Отменить' .",
                 vbInformation, "Внимание! Ключ уже используется!")
            Exit Sub
        End If
        For icL As Integer = 0 To configDateDevice.sectionTM.Length - 1
            If configDateDevice.sectionTM(icL).keyID = keysZone.Item(5, keysZone.CurrentRow.Index).Value Then
                MsgBox("Внимание! Ключ уже используется в приборе! Пожалуйста, введите другой ключ или нажмите 'Отменить' .",
                       vbInformation, "Внимание! Ключ уже используется!")
                ' Tag -1 marks the refusal on the form; it is cleared once a key is accepted.
                Me.Tag = -1
                Exit Sub
            End If

        Next
        endBttnPrsExtForm = 2
        ficl = Trim(keysZone.Item(5, keysZone.CurrentRow.Index).Value)
        If ficl Is Nothing Then
            ficl = ""
        End If
        ficlPblic = ""
        flagKey = False
        ficlPblic = ""
        ' Each character is tested against digits and both hex letter ranges, and it is rejected
        ' only if it fails all three. Example: "00000000001G" is rejected in every mode, and
        ' "0000000000A1" is rejected in portal mode, where the letter tests are forced True.
        For ii = 1 To Len(ficl)
            symb = Mid(ficl, ii, 1)
            bdKeyMain = symb Like "[!0-9]"
            bdKeyABCDEF = symb Like "[!A-F]"
            bdKeyabcdefLow = symb Like "[!a-f]"
            If isPressBtnInput = False Then
                bdKeyABCDEF = True
                bdKeyabcdefLow = True
            End If
            If bdKeyMain And bdKeyABCDEF And bdKeyabcdefLow Then
                MsgBox("Внимание! ИД ключа содержит посторонние символы!", vbOKOnly, "")
                Me.Tag = -1
                Exit Sub
            End If
        Next
        ' In portal mode, the converted code goes to column 6 of the last row, the row added by
        ' inputCodePortal_Click, and that code is checked against the configuration as well.
        If isPressBtnCodePortal = True Then
            ficl = transCodePortal(ficl)
            idKeyCodePortal.Text = ficl
            vKeyPortal = ficl
            keysZone.Rows(keysZone.Rows.Count - 1).Cells(6).Value = vKeyPortal
            If isKeyUseInArray(vKeyPortal) Then
                MsgBox("Внимание! Ключ (код-портал) уже используется в приборе! Пожалуйста, введите другой ключ или нажмите 'Отменить' .",
                         vbInformation, "Внимание! Ключ уже используется!")
                Exit Sub
            End If
        Else
            If isKeyUseInArray(ficl) Then
                MsgBox("Внимание! Ключ (код-портал) уже используется в приборе! Пожалуйста, введите другой ключ или нажмите 'Отменить' .",
                           vbInformation, "Внимание! Ключ уже используется!")
                Exit Sub
            End If
            vKeyPortal = "0"
            ' When not in portal mode, a row that already has a portal code gets it recomputed
            ' from the edited ID, except in a device batch, where column 6 already holds the raw
            ' ID read from the device.
            If Not (keysZone.Rows(keysZone.CurrentRow.Index).Cells(6).Value = "0" Or
                keysZone.Rows(keysZone.CurrentRow.Index).Cells(6).Value = "" Or
                attribPressInputOrCodePortal = pressInputViaDevice) Then
                vKeyPortal = transCodePortal(ficl)
                keysZone.Rows(keysZone.CurrentRow.Index).Cells(6).Value = vKeyPortal
                idKeyCodePortal.Text = vKeyPortal
            End If
        End If
        ' The key is accepted: an earlier refusal's mark (Tag -1) no longer applies.
        Me.Tag = Nothing
        ' Устанавливаем новое состояние кнопок
        setNewStateBtns()
        countKeySave = 0
        ' A device batch that added no rows has numKeyInTable equal to the row count and stops
        ' with a message after the buttons are reset.
        If isInputKeyViaDev Then
            OrdNumKeyInDevice = numKeyInTable
            If numKeyInTable = keysZone.RowCount Then
                MsgBox("Не введен, ни один ключ!", vbOKOnly, "Внимание!")
                Exit Sub
            End If
        Else
            OrdNumKeyInDevice = keysZone.CurrentRow.Index
            numKeyInTable = OrdNumKeyInDevice
        End If
        OrdNumKeyWariant = 0
        numkey = 0
        ' Every row from the batch start to the end is processed; for manual or portal input that
        ' is the current row through the last. A change processes the current row alone.
        For OrdNumKeyInDevice = numKeyInTable To If(isPressNewKey, keysZone.RowCount - 1, numKeyInTable)

            numkey = numkey + 1

            Dim forParIsPnt As Integer

            forParIsPnt = 1
            ' Если тип ключа управления, то присвоить параметр - 0, иначе - 1.
            If keysZone.Item(4, OrdNumKeyInDevice).Value = "Управления" Then
                forParIsPnt = 0
            End If
            codeZone = codeZonePublic
            codeRazd = 0
            user = 0
            familiq = keysZone.Item(3, OrdNumKeyInDevice).Value
            vKey = keysZone.Item(5, OrdNumKeyInDevice).Value
            codeKey = keysZone.Item(0, OrdNumKeyInDevice).Value
            ' Если что-то изменяется, по ключу(чиселка в стобце "№")
            If isPressNewKey = True Then
                maxOrdNumRowOnScreen = maxOrdNumRowOnScreen + 1
                sqlstr = "INSERT INTO Ключи ( НомерКлючаВСистеме, НомерКлючаВПриборе, ТипКлюча, " &
                               " ИД_КЛЮЧА, ИД_КЛЮЧА_ПОРТАЛ, ФИО, КодЗоны, КодРаздела, КодПользователя ) " &
                               "VALUES ( " & maxOrdNumRowOnScreen & ", " & OrdNumKeyWariant + numkey & ", " & forParIsPnt & ", " &
                        "'" & vKey & "', '" & vKeyPortal & "', '" & familiq & "', " & codeZone & ", " & codeRazd & ", " & user & ");"

                changeKey.Enabled = True
                btnDelKey.Enabled = True

            Else
                'Если режим " Изменение записи в таблице ключей"
                If recTablKeys(0) <> familiq Or
                   recTablKeys(1) <> vKey Then     ' Если хотя-бы одно из них изменено
                    numparam = keysZone.Item(1, OrdNumKeyInDevice).Value
                    OrdNumKeyWariant = keysZone.Item(2, OrdNumKeyInDevice).Value
                    sqlstr = "UPDATE Ключи " &
                               "SET Ключи.НомерКлючаВСистеме = " & numparam & " , Ключи.НомерКлючаВПриборе =" & OrdNumKeyWariant &
                               " , Ключи.ТипКлюча = " & forParIsPnt & ", Ключи.ИД_КЛЮЧА = '" & vKey & "', Ключи.ИД_КЛЮЧА_ПОРТАЛ= '" & vKeyPortal & "', Ключи.ФИО = '" & familiq & "', " &
                               "Ключи.КодЗоны = " & codeZone & ", Ключи.КодРаздела = " & codeRazd & ", Ключи.КодПользователя = " & user &
                               " WHERE Ключи.КодКлюча = " & codeKey
                End If
            End If
        Next
        If grpTypeKey.Visible Then
            grpTypeKey.Enabled = True
        End If

        isExitEditRowK = False

    End Sub

    ' ===Подготовка к добавялению или записи нового кода ключа
    Sub setNewStateBtns()
        newKey.Enabled = True
        okEditKey.Enabled = False
        cancelEditKey.Enabled = False
        inputValueKey.Visible = False
        inputCodePortal.Visible = False
        readValueKey.Visible = False
        inputViaDevice.Visible = False
        inputValueKey.Enabled = True
        If keysZone.RowCount > 0 Then
            changeKey.Enabled = True
            btnDelKey.Enabled = True
        Else
            If grpTypeKey.Visible Then
                grpTypeKey.Enabled = True
            End If
            Exit Sub
        End If
        keysZone.Columns(3).ReadOnly = True
        keysZone.Columns(5).ReadOnly = True
    End Sub

    Private Sub keysZone_RowValidating(sender As Object, e As DataGridViewCellCancelEventArgs) Handles keysZone.RowValidating
    End Sub

    ''' <summary>
    ''' Starts entry of one portal code. Unlike manual input, it turns portal conversion on, limits
    ''' characters to digits, and sets the device number to the row count instead of searching for a
    ''' free number, so the 256 limit is not checked here.
    ''' </summary>
    Private Sub inputCodePortal_Click(sender As Object, e As EventArgs) Handles inputCodePortal.Click
        isPressBtnCodePortal = True
        countKeyWas = 0
        isInputKeyViaDev = False
        attribPressInputOrCodePortal = pressCodePortal
        Dim recset As String = ""
        isPressBtnInput = False
        recset = " SELECT Ключи.НомерКлючаВПриборе FROM Ключи where Ключи.КодЗоны in (SELECT Зоны.КодЗоны FROM Зоны WHERE КодПрибора = " + codeDev.ToString() + ") ORDER BY Ключи.НомерКлючаВПриборе"
        isInputKeyViaDev = False
        isPressInput = True
        inputValueKey.Enabled = False
        inputViaDevice.Enabled = False
        readValueKey.Enabled = False
        okEditKey.Enabled = True
        cancelEditKey.Enabled = True

        keysZone.Rows.Add()
        keysZone.Item(1, keysZone.RowCount - 1).Value = keysZone.RowCount
        keysZone.Item(2, keysZone.RowCount - 1).Value = Me.keysZone.RowCount
        keysZone.Item(3, keysZone.RowCount - 1).Value = " "
        If typeKey_Control.Checked = True Then
            keysZone.Item(4, keysZone.RowCount - 1).Value = "Управления"
        Else
            keysZone.Item(4, keysZone.RowCount - 1).Value = "Точка Доступа"
        End If
        keysZone.Item(5, keysZone.RowCount - 1).Value = "000000000000"
        keysZone.Columns(3).ReadOnly = False
        keysZone.Columns(5).ReadOnly = False
        ' Errors while moving to and editing the new cell are ignored.
        Try
            keysZone.CurrentCell = keysZone.Item(5, keysZone.RowCount - 1)
            keysZone.BeginEdit(True)
        Catch ex As Exception
        End Try
        isExitEditRowK = True
        inputCodePortal.Enabled = False
    End Sub


    ''' <summary>
    ''' Shows the selected row's portal code; a row without one ("0" or empty) hides both the code
    ''' box and its label.
    ''' </summary>
    Private Sub keysZone_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles keysZone.RowEnter
        Dim ser As Integer
        If keysZone.SelectedRows.Count > 0 Then
            ' узнать глобальный номер ключа, с которым работаем
            ser = keysZone.SelectedRows(0).Index
            If Not (keysZone.Rows(ser).Cells(6).Value = "0" Or
                    keysZone.Rows(ser).Cells(6).Value = "") Then
                idKeyCodePortal.Text = keysZone.Rows(ser).Cells(6).Value
            Else
                idKeyCodePortal.Visible = False
                lbIdKeyCodePortal.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads keys from the connected device one at a time until the wait dialog returns one of its
    ''' two ending Tag values. Each pass reads the ID file, rejects an ID already in the grid and
    ''' otherwise appends it through OutInfoKeyInTablKey, then deletes the file. The row count at
    ''' the start becomes numKeyInTable, so saving and cancel act only on the rows read in this
    ''' batch.
    ''' </summary>
    Private Sub inputViaDevice_Click(sender As Object, e As EventArgs) Handles inputViaDevice.Click
        Dim formCycleReadKey As WaitReadKeyOfDeviceCycle
        Dim flagExistKey As Integer
        Dim scnt As Boolean

        Dim countKeyIsGood As Integer
        Dim countKeyIsError As Integer
        Dim countKeyWarning As Integer
        Dim curPathToNVP As String
        Dim idKeyFromFileTM As String

        Dim res As MsgBoxResult
        Dim newIdKey As String = ""

        countKeyIsGood = 0
        countKeyIsError = 0
        countKeyWarning = 0
        scnt = False
        curPathToNVP = ""
        idKeyFromFileTM = ""
        ' An empty path means no device was found; it is checked again after the prompt, because
        ' the device may be unplugged while the question is open.
        curPathToNVP = getPathToDeviceVSPKGSM()
        If curPathToNVP = "" Then
            MsgBox("Внимание! Прибор не подключён! Перед началом работы с прибором, подключите его к компьютеру.",
                       vbCritical, "Внимание!")
            Exit Sub
        End If
        isPressBtnCodePortal = False
        If keysZone.RowCount > 0 Then
            countKeyWas = keysZone.RowCount
        End If
        inputViaDevice.Enabled = False
        isInputKeyViaDev = False
        isPressInput = False
        inputValueKey.Enabled = False
        inputCodePortal.Enabled = False
        readValueKey.Enabled = False
        okEditKey.Enabled = True
        cancelEditKey.Enabled = True
        flagExistKey = 0
        isPressBtnInput = True
        attribPressInputOrCodePortal = pressInputViaDevice
        isInputKeyViaDev = True
        numKeyInTable = keysZone.RowCount
        res = MsgBox("Внимание! До начала ввода кодов ключей переведите контрольную панель в режим привязки: переключатель «Привязка» в положение ON." &
                                        "Для ввода кода ключа коснитесь ключом считывателя. Повторяйте операцию для ввода нескольких кодов ключей. " &
             "Для завершения ввода кодов ключей нажмите 'Завершить'. Процедура завершается автоматически через 30 с после ввода последнего ключа. Запустить процедуру ввода кодов ключей?, ", vbOKCancel + vbQuestion, "Внимание!")
        If res = MsgBoxResult.Cancel Then
            setNewStateBtns()
            Exit Sub
        End If
        curPathToNVP = getPathToDeviceVSPKGSM()
        If curPathToNVP = "" Then
            MsgBox("Внимание! Прибор не подключён! Перед началом работы с прибором, подключите его к компьютеру.",
                       vbCritical, "Внимание!")
            ForSub_cancelEditKey_MouseDow()
            MsgBox("Верните ОКП из режима привязки в нормальный режим (переключатель «Привязка» в положение OFF).",
                       vbInformation, "Внимание!")
            Exit Sub
        End If
        formCycleReadKey = New WaitReadKeyOfDeviceCycle()
        formCycleReadKey.WaitReadKeyLabel2.Text = "Коснитесь ключом считывателя прибора."
        ' A leftover code file is deleted first, so the first pass cannot pick up an ID from an
        ' earlier session.
        If System.IO.File.Exists(curPathToNVP + "\" + "TM-CODE.TXT") Then
            System.IO.File.Delete(curPathToNVP + "\" + "TM-CODE.TXT")
        End If

        Do While flagExistKey <> 2222 And flagExistKey <> 4444
            ' The wait dialog is modal; its Tag tells whether to stop or whether a key was touched
            ' and the file should be read.
            formCycleReadKey.ShowDialog()
            flagExistKey = formCycleReadKey.Tag
            If flagExistKey = 4444 Or flagExistKey = 2222 Then
                MsgBox("Верните ОКП из режима привязки в нормальный режим (переключатель «Привязка» в положение OFF).",
                           vbInformation, "Внимание!")
                Exit Sub
            End If
            If curPathToNVP = "" Then
                MsgBox("Внимание! Прибор не подключён! Перед началом работы с прибором, подключите его к компьютеру.",
                           vbCritical, "Внимание!")
                MsgBox("Верните ОКП из режима привязки в нормальный режим (переключатель «Привязка» в положение OFF).",
                           vbInformation, "Внимание!")
                Exit Sub
            End If
            idKeyFromFileTM = ReadIDKeyInFileDevice(curPathToNVP)
            ' An empty ID stops the whole batch; rows already read stay in the grid for save or
            ' cancel.
            If idKeyFromFileTM = "" Then
                Exit Sub
            End If
            scnt = False
            Dim ig As Integer
            Dim ipr As Integer

            ' IDs ending in "01" are compared with stored portal codes in column 6, others with
            ' key IDs in column 5.
            If Mid(idKeyFromFileTM, idKeyFromFileTM.Length - 1, 2) = "01" Then
                ' код-Портал
                For ig = 0 To keysZone.RowCount - 1
                    If keysZone.Item(6, ig).Value = idKeyFromFileTM Then
                        scnt = True
                    End If
                Next
            Else
                'Цифробукв.
                For ipr = 0 To keysZone.RowCount - 1
                    If keysZone.Item(5, ipr).Value = idKeyFromFileTM Then
                        scnt = True
                    End If
                Next
            End If

            If keysZone.RowCount > 0 Then
                Try
                    If Not inputValueKey.Visible And recTablKeys(1) = keysZone.Item(5, keysZone.CurrentRow.Index).Value Then
                        countKeyWarning = 1
                    Else
                        countKeyWarning = 0
                    End If
                Catch ex As Exception
                End Try
                If countKeyIsGood > countKeyWarning Then
                    scnt = True
                End If
            End If
            ' A new key is appended and selected; a duplicate only changes the dialog's label and
            ' is not added.
            If scnt = False And countKeyIsGood = 0 And countKeyIsError = 0 Then
                OutInfoKeyInTablKey(idKeyFromFileTM)
                formCycleReadKey.WaitReadKeyLabel3.Text = "                 Ключ успешно считан."
                keysZone.Rows(keysZone.RowCount - 1).Selected = True
            Else
                formCycleReadKey.WaitReadKeyLabel3.Text = "      Внимание! Такой ключ уже введён!"
            End If

            ' Deleting the code file after each pass keeps the next pass from reading the same
            ' content again; a failure is reported and the loop goes on.
            Try
                Kill(curPathToNVP & "\" & fileTMCode)
            Catch ex As Exception
                MsgBox(" Внимание! Сбой. Возможная причина - потеря связи с прибором!",
                                                      vbCritical, "Внимание!")
            End Try

        Loop
        MsgBox("Верните ОКП из режима привязки в нормальный режим (переключатель «Привязка» в положение OFF).",
                           vbInformation, "Внимание!")

    End Sub

    ''' <summary>
    ''' Returns 0 after creating an empty fileName in the device folder, and 111 when no device is
    ''' found, the file was already present (it is then deleted) or the device could not be read.
    ''' The names are appended to the folder with no separator, so the folder string must end in a
    ''' backslash.
    ''' </summary>
    Public Function WriteNewFile(ByRef pathAndNameFile As String, fileName As String, TitleMenu As String) As Integer
        SaveFileDialog_START_TM.FileName = fileName
        SaveFileDialog_START_TM.Filter = "txt-файлы (*.txt)|*.*"
        SaveFileDialog_START_TM.FilterIndex = 2
        SaveFileDialog_START_TM.Title = TitleMenu
        ' An empty device path returns 111 before any file is touched; otherwise the device folder
        ' is passed back to the caller through pathAndNameFile.
        Dim curPathToNVP As String = getPathToDeviceVSPKGSM()
        If curPathToNVP <> "" Then
            SaveFileDialog_START_TM.InitialDirectory = curPathToNVP
        Else
            MsgBox(" Не обнаружено подключение прибора ! Подключите его и попробуйте снова. ", vbCritical, "Внимание!")
            Return 111
        End If
        pathAndNameFile = SaveFileDialog_START_TM.InitialDirectory

        If System.IO.File.Exists(pathAndNameFile + "TM-CODE.TXT") Then
            System.IO.File.Delete(pathAndNameFile + "TM-CODE.TXT")
        End If
        System.Threading.Thread.Sleep(3000)
        Try
            If System.IO.File.Exists(pathAndNameFile + SaveFileDialog_START_TM.FileName) = False Then
                ' Dispose closes the handle at once, leaving an empty file that is not held open.
                System.IO.File.Create(pathAndNameFile + SaveFileDialog_START_TM.FileName).Dispose()
                Return 0
            Else
                System.IO.File.Delete(pathAndNameFile + SaveFileDialog_START_TM.FileName)
                MsgBox(" Внимание! Сбой у прибора - в корневой директории прибора должен отсутствовать файл " & fileName & " !",
                    vbCritical, "Внимание!")
                Return 111
            End If
        Catch ex As Exception
            MsgBox(" Внимание! Прибор был не готов! Пытались проверить наличие служебного файла START_TM .")
            Return 111
        End Try
    End Function

    ''' <summary>
    ''' Escape closes the form, whatever edit is pending.
    ''' </summary>
    Private Sub Keys_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = System.Windows.Forms.Keys.Escape) Then
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs the input through transCodePortal, then keeps only the digits among all but the last
    ''' two characters of that result. Example: a converted value "12A3401" keeps "12A34" and
    ''' returns "1234".
    ''' </summary>
    Public Function ReTransCodePortal(ByVal inSrt_ As String) As String
        Dim I As Integer
        Dim alf As String = "ffffffffffffffffffff"
        Dim buffer As String
        buffer = ""
        ReTransCodePortal = ""
        inSrt_ = transCodePortal(inSrt_)
        '----------------------------------------------------------------------
        ' Входного кода ключа длинной 13 символов, который з-ся последним символом =1,
        ' возвращает код портал длинной 12 символов, также последним символом =1
        Dim inSrt As String = ""
        For I = 0 To inSrt_.Length - 3
            If Asc(inSrt_.Chars(I)) >= Asc("0") And Asc(inSrt_.Chars(I)) <= Asc("9") Then
                ReTransCodePortal = ReTransCodePortal + inSrt_.Chars(I)
            End If
        Next
        ' -----------------------------------------------------------------------
    End Function

    ''' <summary>
    ''' Returns the first device number above the grid's highest number that no configured key with
    ''' a non-blank ID already uses. It returns 257 when grid rows plus Main_Form.listKey items
    ''' reach 256, and -1 when every number up to 256 is taken. Example: grid numbers 1, 2, 5 start
    ''' the search at 6; if a configured key holds 6 but none holds 7, it returns 7.
    ''' </summary>
    Public Function FindMinNumbFreeKey() As Integer
        Dim sdvig As Integer = 1

        Dim ir As Integer
        Dim ig As Integer
        ' The start lies above the highest number, so gaps below it are never reused.
        For ir = 0 To keysZone.RowCount - 1
            If keysZone.Item(2, ir).Value >= sdvig Then
                sdvig = keysZone.Item(2, ir).Value + 1
            End If
        Next
        If keysZone.RowCount + Main_Form.listKey.Items.Count >= 256 Then
            Return 257
        End If
        FindMinNumbFreeKey = 0
        For ig = sdvig To 256
            FindMinNumbFreeKey = 0
            ' The count reaches the configuration length only when no entry matches the candidate;
            ' with an empty configuration the starting number is returned at once.
            For ir = 0 To configDateDevice.sectionTM.Length - 1
                If Trim(configDateDevice.sectionTM(ir).keyID) <> "" And configDateDevice.sectionTM(ir).numKey = ig Then
                    Exit For
                End If
                FindMinNumbFreeKey += 1
            Next
            If FindMinNumbFreeKey >= configDateDevice.sectionTM.Length Then
                Return ig
            End If
        Next
        sdvig = -1
        Return sdvig
    End Function

End Class
