' Loads names of connected devices and key owners from a Windows-1251 text file called
' Name_PRIBOR.txt, edits those names through modal dialogs, keeps the operating-time control
' within range, and enables context-menu items depending on which indicator buttons are
' highlighted. Each reader finds a fixed header line, then passes every following non-blank line
' to ParseReadLine, which splits it into a key and a value, and then to a SaveReadPar_ method that
' stores the pair. The edit handlers read their result from the dialog's Tag and copy the dialog
' fields into a list box and into configDateDevice before disposing the dialog. OpenFileDialog1 is
' only used here to hold the path of the file being read.
Option Strict Off
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.String
Imports System.Text
Imports System.IO
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Pairs a device address with a second address kept in addresPOO.
    ''' </summary>
    Public Structure typeAddrDevAndAdrPOO
        Dim addresDevice As String 'адрес прибора
        Dim addresPOO As String
    End Structure
    ''' <summary>
    ''' Identifies an indicator by the address of its device plus the indicator's number on that
    ''' device.
    ''' </summary>
    Public Structure typeAddrAndNumChInd
        Dim addresDevice As String 'адрес прибора
        Dim numChanInd As Integer 'номер индикатора на конкретном приборе
    End Structure
    Public Structure typeAddrAndNumChIndAndPOO
        Dim addresDevice As String 'адрес прибора
        Dim numChanInd As Integer 'номер индикатора на конкретном приборе
        Dim addresPOO As String
    End Structure
    Private Const typeVctAlert_114 As Integer = &H33
    ''' <summary>
    ''' Upper limit for the operating-time value; ChangeValue0_WorkCC replaces anything above it.
    ''' </summary>
    Private Const maxNpdOperatingTimeCC As Integer = 60000
    'Содержит выбранный для комманд цвет фона
    'читаем наименования подключенных приборов из External файла без проверки контр суммы
    Private Function ReadNamesDevices() As Boolean
        Dim curLine As Integer = 0
        Dim pathToFConf As String
        Dim firstSimb As String
        Dim signNewLine As String = ""
        Dim isWhile As Boolean = False
        pathToFConf = ""
        ' If the registry gives no directory, nothing is read and the function returns the Boolean
        ' default, False.
        pathToFConf = GetPathToDeviceVSPKGSM() 'получаем путь к каталогу файла конфигурации ВСПКГСМ из реестра
        If pathToFConf = "" Then
        Else
            OpenFileDialog1.InitialDirectory = pathToFConf
            ' The directory and the file name are joined without a separator, so the stored
            ' directory must already end with one.
            OpenFileDialog1.FileName = OpenFileDialog1.InitialDirectory & "Name_PRIBOR.txt"
            Try
                Using sr As New StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.GetEncoding(1251))
                    Dim stRead As String = ""

                    'заголовок и содержание ввода
                    Do
                        stRead = sr.ReadLine()
                        curLine = curLine + 1
                        If stRead Is Nothing Then
                            MsgBox(" Внимание! Неверный формат входного файла!", MsgBoxStyle.Exclamation, "")
                            Exit Function
                        End If
                    Loop Until Trim(stRead) = "***DX(номер прибора)=Наименование(20 символов)***"

                    Do While Not stRead Is Nothing
                        stRead = sr.ReadLine()
                        ' With a String, = Nothing is also true for "", so a blank line ends the
                        ' data section just as end of file does.
                        If stRead = Nothing Then
                            Exit Do
                        End If
                        curLine = curLine + 1
                        firstSimb = ""
                        signNewLine = ""
                        ParseReadLine(Trim(stRead), firstSimb, signNewLine)

                        ' Each parsed key/value pair goes to the key-owner store, unlike
                        ' ReadAllInfoDevicesFileDev, which stores device names.
                        SaveReadPar_FIOAndKey(firstSimb, signNewLine)

                    Loop
                End Using
                ReadNamesDevices = True
            Catch fnf As System.IO.FileNotFoundException
                MsgBox(" Внимание! Файл конфигурации (SAVE.TXT) не найден, поврежден и/или не может быть открыт.", MsgBoxStyle.Critical, "")
                ReadNamesDevices = False
                Exit Function
            Catch fe As System.IO.IOException
                MsgBox(fe.ToString)
                ReadNamesDevices = False
                Exit Function
            End Try
        End If
    End Function

    Private Sub chbConstWorkCC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbConstWorkCC.CheckedChanged
        chbConstWorkCC_Body_CheckedChanged()
    End Sub

    ''' <summary>
    ''' Values outside 1 to maxNpdOperatingTimeCC become 1 and tick the constant-work box. For
    ''' example, 0 gives 1 and Checked = True, and 500 is shown as 500 with the box cleared.
    ''' Changing Checked raises chbConstWorkCC_CheckedChanged, which runs the checkbox body handler.
    ''' </summary>
    Private Sub ChangeValue0_WorkCC(ByRef valueWorkCC As Integer)
        If valueWorkCC <= 0 Or valueWorkCC > maxNpdOperatingTimeCC Then
            valueWorkCC = 1
            npdOperatingTimeCC.Value = 1
            chbConstWorkCC.Checked = True
        Else
            npdOperatingTimeCC.Value = valueWorkCC
            chbConstWorkCC.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Only dialog result 4 changes data, and a row in listKey must be selected because its index
    ''' is used directly. The Tag values 1 to 3 leave everything as it was.
    ''' </summary>
    Private Sub ЗадатьСобственникаToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ЗадатьНаименованиеToolStripMenuItem.Click
        Dim resEdit As Integer = 1
        Dim selIdx As Integer = 0
        BtnEditKeyBody(resEdit)
        Select Case resEdit
            Case 1
            Case 2
            Case 3
            Case 4
                'заносим данные в список
                selIdx = listKey.SelectedIndex
                ' The row text is built from zone cells 2, 5 and 3 of the dialog, which are the
                ' key number, the second field and the owner name.
                listKey.Items(selIdx) = childKeyEdit.keysZone(2, 0).Value & ", " & childKeyEdit.keysZone(5, 0).Value & ", " & childKeyEdit.keysZone(3, 0).Value
                Dim numKey As Integer = 0
                'меняем наименование собственника во внутреннем хранилище
                If Trim(childKeyEdit.keysZone(2, 0).Value) = "" Then
                Else
                    ' With Option Strict Off the cell text is converted to Integer implicitly, so
                    ' non-numeric text throws an InvalidCastException here.
                    numKey = childKeyEdit.keysZone(2, 0).Value
                    ' Key numbers run from 1 to maxKey, and sectionTM is indexed from zero. For
                    ' example, key 3 updates sectionTM(2).FIO.
                    If numKey > 0 And numKey <= maxKey Then
                        configDateDevice.sectionTM(numKey - 1).FIO = childKeyEdit.keysZone(3, 0).Value
                    End If
                End If
                ' The mask is taken from sectionTM at the list index selIdx, not at the entered
                ' key number.
                memListKey(selIdx) = childKeyEdit.keysZone(2, 0).Value & ", " & childKeyEdit.keysZone(5, 0).Value & configDateDevice.sectionTM(selIdx).maskZon200bit

        End Select
        childKeyEdit.Dispose()
    End Sub


    ''' <summary>
    ''' The dialog is kept in the childKeyEdit field so the caller can read its controls after it
    ''' closes; the caller must dispose it.
    ''' </summary>
    Private Sub BtnEditKeyBody(ByRef result As Integer)
        Dim selIdx As Integer = 0
        childKeyEdit = New KeyEdit
        childKeyEdit.ShowDialog()
        result = childKeyEdit.Tag
    End Sub

    ''' <summary>
    ''' Only dialog result 3 changes data. It rewrites the selected row of listAdrTypDevMask and
    ''' renames the device in configDateDevice.
    ''' </summary>
    Private Sub ToolStripMenuInputNameDevice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuInputNameDevice.Click
        Dim resEdit As Integer = 1
        Dim selIdx As Integer = 0
        BtnEditNameDeviceBody(resEdit)
        Select Case resEdit
            Case 1
            Case 2
            Case 3
                'заносим данные в список
                selIdx = listAdrTypDevMask.SelectedIndex
                listAdrTypDevMask.Items(selIdx) = childDeviceNameEdit.mtbDeviceNum.Text & ", " & Trim(childDeviceNameEdit.mtbDeviceType.Text) & ", " & childDeviceNameEdit.tbDeviceNameEdit.Text

                Dim numDevice As Integer = 0
                'меняем наименование прибора во внутреннем хранилище
                numDevice = childDeviceNameEdit.mtbDeviceNum.Text
                ' Device numbers 1 to 50 are accepted. For example, "7" renames
                ' sectionConctDevice(6), and 0 or 51 changes only the list row.
                If numDevice > 0 And CInt(childDeviceNameEdit.mtbDeviceNum.Text) <= 50 Then
                    configDateDevice.sectionConctDevice(numDevice - 1).name = childDeviceNameEdit.tbDeviceNameEdit.Text
                End If

        End Select
        childDeviceNameEdit.Dispose()
    End Sub


    ''' <summary>
    ''' Like BtnEditKeyBody, this leaves the DevicEdit instance in a field so its text boxes can be
    ''' read after ShowDialog returns.
    ''' </summary>
    Private Sub BtnEditNameDeviceBody(ByRef result As Integer)
        Dim selIdx As Integer = 0
        childDeviceNameEdit = New DevicEdit
        childDeviceNameEdit.ShowDialog()
        result = childDeviceNameEdit.Tag
    End Sub

    'читаем всю информацию о подключенных приборах
    Private Function ReadAllInfoDevicesFileDev(ByVal pathToFConf As String) As Boolean
        Dim curLine As Integer = 0
        Dim pathToF As String
        Dim firstSimb As String
        Dim signNewLine As String = ""
        Dim isWhile As Boolean = False
        Dim endReadFile As Boolean = False
        Dim isZagolovok As Boolean = False
        pathToF = "" 'каталог файла External
        Dim isZagfound As Boolean = False
        pathToF = GetPathToDeviceVSPKGSM() 'получаем путь к каталогу файла конфигурации ВСПКГСМ из реестра
        ' The registry directory takes priority; the pathToFConf argument is used only when the
        ' registry gives nothing and the file exists there.
        If pathToF = "" Then
            If Not (File.Exists(pathToFConf & "Name_PRIBOR.txt")) Then
                ReadAllInfoDevicesFileDev = False
                Exit Function
            Else
                pathToF = pathToFConf
            End If
        End If
        OpenFileDialog1.InitialDirectory = pathToF
        OpenFileDialog1.FileName = OpenFileDialog1.InitialDirectory & "Name_PRIBOR.txt"
        ' A missing file returns False without a message, so callers can treat it as optional.
        If Not (File.Exists(OpenFileDialog1.FileName)) Then
            ReadAllInfoDevicesFileDev = False
            Exit Function
        End If
        Try
            Using sr As New StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.GetEncoding(1251))
                Dim stRead As String = ""
                'заголовок и содержание ввода
                Do While Not (stRead Is Nothing)
                    stRead = sr.ReadLine()
                    curLine = curLine + 1
                    If stRead Is Nothing And curLine < 1 Then
                        If curLine < 1 Then
                            MsgBox(" Внимание! Неверный формат входного файла!", MsgBoxStyle.Exclamation, "")
                        End If
                        Exit Function
                    End If
                    ' The header text differs from the one ReadNamesDevices looks for, so the two
                    ' readers accept different file layouts.
                    If Trim(stRead) = "**** Dxx (номер прибора)=Наименование подключенного блока(20 символов)****" Then
                        isZagfound = True
                        Exit Do
                    End If

                Loop
                If isZagfound = False Then
                    MsgBox(" Внимание! Неверный формат входного файла! Не встретили верного заголовка.", MsgBoxStyle.Exclamation, "")
                    ReadAllInfoDevicesFileDev = False
                    Exit Function
                End If
                Do While Not stRead Is Nothing
                    stRead = sr.ReadLine()
                    If stRead = Nothing Then
                        Exit Do
                    End If
                    curLine = curLine + 1
                    firstSimb = ""
                    signNewLine = ""
                    ParseReadLine(Trim(stRead), firstSimb, signNewLine)
                    ' Pairs are stored as device names here, not as key owners.
                    SaveReadPar_NameDevice(firstSimb, signNewLine)
                Loop
            End Using
            ReadAllInfoDevicesFileDev = True
        Catch fnf As System.IO.FileNotFoundException
            MsgBox(" Внимание! Файл, содержащий дополнительные данные о подключенных устройствах (приборах) и хранящийся в приборе TELDETOR-КП, не найден, поврежден и/или не может быть открыт.", MsgBoxStyle.Critical, "")
            ReadAllInfoDevicesFileDev = False
            Exit Function
        Catch fe As System.IO.IOException
            MsgBox(fe.ToString)
            ReadAllInfoDevicesFileDev = False
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Any mouse button sets isChIndEnabled, and the closing context menu clears it again. A right
    ''' click also makes fixChanIndWithKeys follow the Enabled state of the clicked button.
    ''' </summary>
    Private Sub CI_1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim curChannelInd As Object
        isChIndEnabled = True
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            curChannelInd = sender 'выбранная кнопка - канал
            fixChanIndWithKeys.Enabled = CType(sender, Button).Enabled
        End If
    End Sub

    Private Sub ContextMenuStripForChnIndKeyMy_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs)
        'снимаем признак нажатия правой кнопки мыши на кнопку индикатора
        isChIndEnabled = False
    End Sub

    ''' <summary>
    ''' Fixing and releasing channels to relays are offered only when at least one indicator has the
    ''' selection colour.
    ''' </summary>
    Private Sub ContextMenuStripForChsComms_Opened(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStripForChsComms.Opened
        If isAllChnCommFree() Then
            fixChanCommWithRele.Enabled = False
            undockChanCommWithRele.Enabled = False
        Else
            fixChanCommWithRele.Enabled = True
            undockChanCommWithRele.Enabled = True
        End If
    End Sub


    'определяем, что индикаторы не заполнены
    Private Function isAllChnCommFree() As Boolean
        Dim selectChann As typeSelChannel
        Dim i As Integer
        ' Channel numbers decide which panel holds the button. For example, i = 73 looks for
        ' "CI_73_" inside AddPanelForCC1.
        For i = 1 To maxNumChanlIndc
            selectChann.channelName = "CI_" & i.ToString & "_"
            selectChann.channelNum = i
            Select Case i
                Case 1 To 50
                    selectChann.channelObj = tabRele.Controls("MainPanelForCC")
                Case 51 To 100
                    selectChann.channelObj = tabRele.Controls("AddPanelForCC1")
                Case 100 To 150
                    selectChann.channelObj = tabRele.Controls("AddPanelForCC2")
                Case 151 To 200
                    selectChann.channelObj = tabRele.Controls("AddPanelForCC3")
            End Select
            ' The panel reference is replaced by the button found inside it; a missing control
            ' name makes the BackColor read below fail.
            selectChann.channelObj = selectChann.channelObj.Controls(selectChann.channelName)
            ' Finding the first button whose BackColor equals colorSel is enough to return False.
            If CType(selectChann.channelObj.BackColor, Color) = colorSel Then
                isAllChnCommFree = False
                Exit Function
            End If
        Next
        isAllChnCommFree = True
    End Function

End Class
