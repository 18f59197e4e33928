' Loads device names from Name_PRIBOR.txt and handles the context menus of the channel buttons.
' ReadAllInfoDevicesFileDev looks first on the drive returned by GetPathToDeviceVSPKGSM and then
' in the configuration folder. It skips lines up to a fixed header and passes each later line to
' ParseReadLine and then SaveReadPar_NameDevice. The channel-button MouseDown handler sets the
' shared isChIndEnabled flag, and the Closed handler of its menu clears it. The commutation menu
' enables its two items only when isAllChnCommFree finds a channel painted colorSel and
' listboxFixedCC has items.
Imports System.IO
Imports System.Text

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form


#Region "Декларации переменных"
    ''' <summary>
    ''' Each of these three structures holds a device address, together with a channel indicator
    ''' number, a POO address, or both.
    ''' </summary>
    Structure typeAddrAndNumChInd
        Public addresDevice As String
        Public numChanInd As Int32
    End Structure
    Structure typeAddrAndNumChIndAndPOO
        Public addresDevice As String
        Public numChanInd As Int32
        Public addresPOO As String
    End Structure
    Structure typeAddrDevAndAdrPOO
        Public addresDevice As String
        Public addresPOO As String
    End Structure

#End Region



#Region "Inner procedures"

    'Читаем (вспомогательный) файл с ID приборов
    Private Function ReadAllInfoDevicesFileDev(ByVal pathToFConf As String) As Boolean
        ' Returns True only when the header was found and the data lines ran up to a blank line or
        ' the end of the file. A missing file returns False with no message. A
        ' FileNotFoundException or other IOException returns False after a message box.
        Dim numStr As Int32 = 0
        Dim curStr As String, nameDev As String, fullStr As String = ""
        Dim findHead As Boolean = False
        Dim pathToWrLogFile As String = ""
        Dim pathToFile As String = ""


        ' An empty result means no ready drive carries the searched label, so the configuration
        ' folder is tried next. pathToFConf is joined to the file name as it stands, so it must
        ' already end with a separator: "C:\cfg\" gives "C:\cfg\Name_PRIBOR.txt".
        pathToFile = GetPathToDeviceVSPKGSM()
        If pathToFile = "" Then
            'пробуем проверить файл на ряду с файлом конфигурации
            If System.IO.File.Exists(pathToFConf & "Name_PRIBOR.txt") <> True Then
                '--- нет такого файла
                ReadAllInfoDevicesFileDev = False
                Exit Function
            Else
                'нашли файл на ряду с файлом конфигурации
                pathToFile = pathToFConf
            End If
        End If

        ' The dialog's InitialDirectory and FileName only hold the resolved folder and full path
        ' here. The existence check is repeated because the drive branch did not make it.
        OpenFileDialog1.InitialDirectory = pathToFile
        OpenFileDialog1.FileName = OpenFileDialog1.InitialDirectory & "Name_PRIBOR.txt"
        If System.IO.File.Exists(OpenFileDialog1.FileName) <> True Then
            '--- нет такого файла
            ReadAllInfoDevicesFileDev = False
            Exit Function
        End If
        Try
            ' Code page 1251 is Windows Cyrillic, so the file must use it for the Cyrillic header
            ' comparison below to match.
            Using objStRead As New StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.GetEncoding(1251))

                curStr = ""
                ' Reads until the trimmed line equals the header exactly. If the file ends first,
                ' ReadLine returns Nothing, the loop ends and findHead stays False.
                Do While Not curStr Is Nothing
                    curStr = objStRead.ReadLine()
                    numStr += 1 '--- нашли начало
                    If curStr Is Nothing And numStr < 1 Then
                        If numStr < 1 Then
                            MsgBox(" Внимание! Неверный формат входного файла!", MsgBoxStyle.Exclamation)
                        End If
                        Exit Function
                    Else
                        If Trim(curStr) = "**** Dxx (номер прибора)=Наименование подключенного блока(20 символов)****" Then
                            findHead = True
                            Exit Do
                        End If
                    End If
                Loop

                If Not findHead Then
                    MsgBox(" Внимание! Неверный формат входного файла! Не встретили верного заголовка.", MsgBoxStyle.Exclamation)
                    ReadAllInfoDevicesFileDev = False
                    Exit Function
                End If

                ' In VB, = treats Nothing and "" alike when compared with vbNullString. So the
                ' first blank line and the end of the file both stop reading with True, and lines
                ' after a blank line are ignored.
                Do While Not curStr Is Nothing
                    '------------------------------
                    curStr = objStRead.ReadLine()
                    If curStr = vbNullString Then
                        ReadAllInfoDevicesFileDev = True
                        Exit Function
                    End If
                    numStr += 1
                    ' Both values are cleared for every line, so nothing from the previous line is
                    ' passed on to ParseReadLine or SaveReadPar_NameDevice.
                    nameDev = "" : fullStr = ""
                    Call ParseReadLine(Trim(curStr), nameDev, fullStr)
                    Call SaveReadPar_NameDevice(nameDev, fullStr)

                Loop

            End Using

        Catch ex As FileNotFoundException
            ' FileNotFoundException derives from IOException, so this handler must stay above the
            ' IOException one or it would never run. Other exception types reach the caller.
            MsgBox(" Внимание! Файл, содержащий дополнительные данные о подключенных устройствах (приборах) и хранящийся в приборе ЛИРА-М, не найден, поврежден и/или не может быть открыт.", MsgBoxStyle.Critical)
            ReadAllInfoDevicesFileDev = False
        Catch ex As IOException
            ' ToString shows the exception type, message and stack trace.
            MsgBox(ex.ToString)
            ReadAllInfoDevicesFileDev = False
        End Try
    End Function

    'объявление процедуры обслуживающей меню конфигурации
    ''' <summary>
    ''' One handler serves all 200 channel buttons CI_1 to CI_200, matching maxNumChanlIndc. The
    ''' flag is set on any button, and the menu's Closed handler clears it.
    ''' </summary>
    Private Sub CI_1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CI_1.MouseDown, _
    CI_200.MouseDown, CI_199.MouseDown, CI_198.MouseDown, CI_197.MouseDown, CI_196.MouseDown, CI_195.MouseDown, CI_194.MouseDown, CI_193.MouseDown, CI_192.MouseDown, CI_191.MouseDown, CI_190.MouseDown, CI_189.MouseDown, CI_188.MouseDown, CI_187.MouseDown, CI_186.MouseDown, CI_185.MouseDown, CI_184.MouseDown, CI_183.MouseDown, CI_182.MouseDown, CI_181.MouseDown, CI_180.MouseDown, CI_179.MouseDown, CI_178.MouseDown, CI_177.MouseDown, CI_176.MouseDown, CI_175.MouseDown, CI_174.MouseDown, CI_173.MouseDown, CI_172.MouseDown, CI_171.MouseDown, CI_170.MouseDown, CI_169.MouseDown, CI_168.MouseDown, CI_167.MouseDown, CI_166.MouseDown, CI_165.MouseDown, CI_164.MouseDown, CI_163.MouseDown, CI_162.MouseDown, CI_161.MouseDown, CI_160.MouseDown, CI_159.MouseDown, CI_158.MouseDown, CI_157.MouseDown, CI_156.MouseDown, CI_155.MouseDown, CI_154.MouseDown, CI_153.MouseDown, CI_152.MouseDown, CI_151.MouseDown, _
    CI_150.MouseDown, CI_149.MouseDown, CI_148.MouseDown, CI_147.MouseDown, CI_146.MouseDown, CI_145.MouseDown, CI_144.MouseDown, CI_143.MouseDown, CI_142.MouseDown, CI_141.MouseDown, CI_140.MouseDown, CI_139.MouseDown, CI_138.MouseDown, CI_137.MouseDown, CI_136.MouseDown, CI_135.MouseDown, CI_134.MouseDown, CI_133.MouseDown, CI_132.MouseDown, CI_131.MouseDown, CI_130.MouseDown, CI_129.MouseDown, CI_128.MouseDown, CI_127.MouseDown, CI_126.MouseDown, CI_125.MouseDown, CI_124.MouseDown, CI_123.MouseDown, CI_122.MouseDown, CI_121.MouseDown, CI_120.MouseDown, CI_119.MouseDown, CI_118.MouseDown, CI_117.MouseDown, CI_116.MouseDown, CI_115.MouseDown, CI_114.MouseDown, CI_113.MouseDown, CI_112.MouseDown, CI_111.MouseDown, CI_110.MouseDown, CI_109.MouseDown, CI_108.MouseDown, CI_107.MouseDown, CI_106.MouseDown, CI_105.MouseDown, CI_104.MouseDown, CI_103.MouseDown, CI_102.MouseDown, CI_101.MouseDown, _
    CI_100.MouseDown, CI_99.MouseDown, CI_98.MouseDown, CI_97.MouseDown, CI_96.MouseDown, CI_95.MouseDown, CI_94.MouseDown, CI_93.MouseDown, CI_92.MouseDown, CI_91.MouseDown, CI_90.MouseDown, CI_89.MouseDown, CI_88.MouseDown, CI_87.MouseDown, CI_86.MouseDown, CI_85.MouseDown, CI_84.MouseDown, CI_83.MouseDown, CI_82.MouseDown, CI_81.MouseDown, CI_80.MouseDown, CI_79.MouseDown, CI_78.MouseDown, CI_77.MouseDown, CI_76.MouseDown, CI_75.MouseDown, CI_74.MouseDown, CI_73.MouseDown, CI_72.MouseDown, CI_71.MouseDown, CI_70.MouseDown, CI_69.MouseDown, CI_68.MouseDown, CI_67.MouseDown, CI_66.MouseDown, CI_65.MouseDown, CI_64.MouseDown, CI_63.MouseDown, CI_62.MouseDown, CI_61.MouseDown, CI_60.MouseDown, CI_59.MouseDown, CI_58.MouseDown, CI_57.MouseDown, CI_56.MouseDown, CI_55.MouseDown, CI_54.MouseDown, CI_53.MouseDown, CI_52.MouseDown, CI_51.MouseDown, _
    CI_50.MouseDown, CI_49.MouseDown, CI_48.MouseDown, CI_47.MouseDown, CI_46.MouseDown, CI_45.MouseDown, CI_44.MouseDown, CI_43.MouseDown, CI_42.MouseDown, CI_41.MouseDown, CI_40.MouseDown, CI_39.MouseDown, CI_38.MouseDown, CI_37.MouseDown, CI_36.MouseDown, CI_35.MouseDown, CI_34.MouseDown, CI_33.MouseDown, CI_32.MouseDown, CI_31.MouseDown, CI_30.MouseDown, CI_29.MouseDown, CI_28.MouseDown, CI_27.MouseDown, CI_26.MouseDown, CI_25.MouseDown, CI_24.MouseDown, CI_23.MouseDown, CI_22.MouseDown, CI_21.MouseDown, CI_20.MouseDown, CI_19.MouseDown, CI_18.MouseDown, CI_17.MouseDown, CI_16.MouseDown, CI_15.MouseDown, CI_14.MouseDown, CI_13.MouseDown, CI_12.MouseDown, CI_11.MouseDown, CI_10.MouseDown, CI_9.MouseDown, CI_8.MouseDown, CI_7.MouseDown, CI_6.MouseDown, CI_5.MouseDown, CI_4.MouseDown, CI_3.MouseDown, CI_2.MouseDown
        isChIndEnabled = True
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim senderObj As Object = sender
            ' The menu item copies the clicked button's Enabled state, so a disabled channel
            ' button offers fixChanIndWithKeys disabled.
            fixChanIndWithKeys.Enabled = (CType(senderObj, Button)).Enabled
        End If
    End Sub
    Private Sub ContextMenuStripForChnIndKeyMy_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles ContextMenuStripForChnIndKeyMy.Closed
        ' The flag is cleared whether or not an item was chosen, so it is True only from a button
        ' press until the menu closes.
        isChIndEnabled = False
    End Sub

    Private Sub ContextMenuStripForChsComms_Opened(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStripForChsComms.Opened
        ' Or evaluates both sides, so isAllChnCommFree runs even when the list is empty. Either
        ' condition alone disables both items.
        If isAllChnCommFree() = True Or listboxFixedCC.Items.Count < 1 Then
            fixChanCommWithRele.Enabled = False 'sender,ToolStripItem
            undockChanCommWithRele.Enabled = False 'sender,ToolStripItem
        Else
            fixChanCommWithRele.Enabled = True
            undockChanCommWithRele.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Returns False at the first channel whose control has BackColor equal to colorSel, and True
    ''' if none does. The local channelCurrent shadows the module-level field of the same name, so
    ''' the scan leaves the shared value unchanged.
    ''' </summary>
    Private Function isAllChnCommFree() As Boolean
        Dim channelCurrent As typeSelChannel
        Dim i As Int32

        For i = 1 To maxNumChanlIndc
            channelCurrent.channelName = "CI_" & CStr(i) & "_"
            channelCurrent.channelNum = i
            ' Channels are split by number across panels of tabRele, and Select Case takes the
            ' first matching Case. For example, 73 goes to AddPanelForCC1 and 130 to
            ' AddPanelForCC2.
            Select Case i
                Case 1 To 50
                    channelCurrent.channelObj = tabRele.Controls("MainPanelForCC")
                Case 51 To 100
                    channelCurrent.channelObj = tabRele.Controls("AddPanelForCC1")
                Case 100 To 150
                    channelCurrent.channelObj = tabRele.Controls("AddPanelForCC2")
                Case 151 To maxNumChanlIndc
                    channelCurrent.channelObj = tabRele.Controls("AddPanelForCC3")
            End Select

            ' channelObj is reused, first for the panel and then for the channel control inside
            ' it. The control is looked up by a name with a trailing underscore, such as "CI_73_",
            ' unlike the CI_73 button named in the MouseDown handler.
            channelCurrent.channelObj = channelCurrent.channelObj.Controls(channelCurrent.channelName)
            ' Selection is judged by color alone, so any code that paints a channel colorSel makes
            ' it count as selected.
            Dim curColor As Color = CType(channelCurrent.channelObj.BackColor, Color)

            If curColor = colorSel Then
                Return False
            End If
        Next

        Return True
    End Function
    Private Sub lbSetLineCryptWait_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbSetLineCryptWait.Click

    End Sub

    Private Sub tabCtrlConf_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
#End Region


    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached elsewhere. The Try guards only a local
    ''' increment, and the message names this procedure. The four handlers below follow the same
    ''' pattern.
    ''' </summary>
    Private Sub Main_Form_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim i As Int32 = 0
        Try
            i = i + 1
        Catch ex As Exception
            MsgBox(" Привет! Внимание! В процедуре Sub Main_Form_Paint произошла ошибка и возможно причина " & Chr(39) & "Невозможно вызвать Invoke или BeginInvoke для элемента управления до завершения создания дескриптора окна" & Chr(39) & ".")
        End Try
    End Sub 'Main_Form_Paint

    Private Sub Main_Form_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs)
        Dim i As Int32 = 0
        Try
            i = i + 1
        Catch ex As Exception
            MsgBox(" Привет! Внимание! В процедуре Sub Main_Form_ControlAdded произошла ошибка и возможно причина " & Chr(39) & "Невозможно вызвать Invoke или BeginInvoke для элемента управления до завершения создания дескриптора окна" & Chr(39) & ".")
        End Try
    End Sub 'Main_Form_ControlAdded

    Private Sub Main_Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Int32 = 0
        Try
            i = i + 1
        Catch ex As Exception
            MsgBox(" Привет! Внимание! В процедуре Sub Main_Form_Shown произошла ошибка и возможно причина " & Chr(39) & "Невозможно вызвать Invoke или BeginInvoke для элемента управления до завершения создания дескриптора окна" & Chr(39) & ".")
        End Try

    End Sub 'Main_Form_Shown

    Private Sub Main_Form_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Int32 = 0
        Try
            i = i + 1
        Catch ex As Exception
            MsgBox(" Привет! Внимание! В процедуре Sub Main_Form_Enter произошла ошибка и возможно причина " & Chr(39) & "Невозможно вызвать Invoke или BeginInvoke для элемента управления до завершения создания дескриптора окна" & Chr(39) & ".")
        End Try

    End Sub 'Main_Form_Enter

    Private Sub Main_Form_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Int32 = 0
        Try
            i = i + 1
        Catch ex As Exception
            MsgBox(" Привет! Внимание! В процедуре Sub Main_Form_VisibleChanged произошла ошибка и возможно причина " & Chr(39) & "Невозможно вызвать Invoke или BeginInvoke для элемента управления до завершения создания дескриптора окна" & Chr(39) & ".")
        End Try

    End Sub 'Main_Form_VisibleChanged
End Class 'Main_Form
