' Holds program-wide shared state: version constants, index constants for button Tag arrays,
' global paths, and the configDateDevice record built from the nested structures.
' getPathToDeviceVSPKGSM uses ListAllDrives to find the drive labelled seekingLabel.
' transCodePortal turns a key string into a 12-character code, and WriteLogFile appends text to a
' file.
Option Explicit On


Module PrjConstants

    Public selTypeDeviceObj As Object
    Public selTypeDevice As String = ""

    Public isChangeNumMagistr As Boolean = True 'METKA_GLOBAL_ALGH

    Public Const errorRead As String = "error"

    ''' <summary>
    ''' Each value fits the Byte fields sver, srev, hver and hrev of HeadFileConfStruct.
    ''' </summary>
    Public Const gsmSoftVER As Int32 = 1
    Public Const gsmSoftREV As Int32 = 2
    Public Const gsmHardVER As Int32 = 1
    Public Const gsmHardREV As Int32 = 2
    Public Const pkSoftVER As Int32 = 1
    Public Const pkSoftREV As Int32 = 2
    Public Const pkHardVER As Int32 = 2
    Public Const pkHardREV As Int32 = 1
    ''' <summary>
    ''' Both constants are -1, so a stored -1 alone cannot tell which of the two it means.
    ''' </summary>
    Public Const noValue As Int32 = -1
    Public Const zonaNotLinckChanInd As Int32 = -1

    Public pathToFileGlobal As String = ""
    Public pathToFileGlobalNoNFile As String = ""
    Public pathToWriteFileGlobalNoNFile As String = ""


    Structure ConctDeviceType
        Public typeDev As Int32
        Public subTypeDev As Int32
        Public maskForPOO As String
        Public groupNumNotific As Int32
        Public name As String
    End Structure
    Structure HeadFileConfStruct
        Public type As Byte
        Public subType As Byte
        Public sver As Byte
        Public srev As Byte
        Public hver As Byte
        Public hrev As Byte
        Public mod_id As String
        Public format As String
    End Structure
    ''' <summary>
    ''' Array fields are Nothing until given a size with ReDim. configDateDevice is the single
    ''' shared instance.
    ''' </summary>
    Structure configDataType
        Public head_ As HeadFileConfStruct
        Public sectionConctDevice() As ConctDeviceType
        Public sectionChInd() As chIndType
        Public sectionTM() As keyType
        Public sectionInpPwr() As inpPwrType
        Public sectionHighwayRS485 As typeRS485
        Public sectionChCommut() As typeChComm
    End Structure
    Structure inpPwrType
        Public inpPwrPanl1 As Int32
        Public inpPwrPanl2 As Int32
        Public failureRIP As Int32
    End Structure
    Structure chIndType
        Public adrDev As String
        Public adrZone As String
    End Structure
    Structure typeRS485
        Public numHighway As Int32
        Public encryption As Int32
        Public maxLenTrans As Int32
        Public timeLimDetectUnrespDev As Int32
        Public numReTtransReqIfDevResp As Int32
        Public teamFormatPeriod As Int32
        Public valueOfPause As Int32
    End Structure
    Structure keyType
        Public numKey As Int32
        Public keyID As String
        Public keyPortalID As String
        Public maskZon200bit As String
        Public FIO As String
    End Structure
    Structure allKeyOfChIndType
        Public indxKey As Int32
        Public numKey As Int32
        Public keyID As String
        Public FIO As String
    End Structure
    Structure typeChComm
        Public numRelayModul As Int32
        Public numRelayInRelayModul As Int32
        Public codeTypeCC As Int32
        Public delayTripCC As Int32
        Public timeWorkCC As Int32
        Public isConstTimeWorkCC As Boolean
        Public maskZon200bit As String
        Public isFree As Boolean
    End Structure
    Structure typeSelChannel
        Public channelNum As Int32
        Public channelName As String
        Public channelObj As Object
        Public numZone As Int32
        Public zoneObj As Object  'Control
        Public zoneBackColor As Color
    End Structure

    Structure typeEditKey
        Public resultEditKey As Int32
        Public ownerKey As String
        Public keyID As String
    End Structure
    Public typeEditKey_ As typeEditKey
    Public fileTMCode As Object = "TM-CODE.TXT"
    ''' <summary>
    ''' This is the volume label getPathToDeviceVSPKGSM searches for, from the setting seekingLabel
    ''' ("PANEL" by default). Renaming the panel's volume stops the automatic search from finding it.
    ''' </summary>
    Public seekingLabel As String = My.Settings.seekingLabel 'METKA_GLOBAL_ALGH

    Public configDateDevice As configDataType

    Public Const indCodeKey As Int32 = 0 'индекс в TAG(кнопочки) на элементы
    Public Const indOrdNumKeyDB As Int32 = 1
    Public Const indNumKeyDev As Int32 = 2
    Public Const indFIOKey As Int32 = 3
    Public Const indTypeKey As Int32 = 4
    Public Const indIDKey As Int32 = 5
    Public Const indIDKeyPortal As Int32 = 6
    Public channelCurrent As typeSelChannel

    Public endBttnPrsExtForm As Int32 = 0

    Public Const writeToLogFile As Boolean = False
    Public fileNameLogG As String = "LogFile"
    Public codeZonePublic As UInt32 = 0

    ''' <summary>
    ''' FORMAT2_0 starts at FORMAT2_0_IsNot, that is 0. The other two holders carry 2 and 3.
    ''' </summary>
    Public FORMAT2_0_IsNot As Object = 0
    Public FORMAT2_0 As Int32 = FORMAT2_0_IsNot
    Public FORMAT2_0_Equal As Object = 2
    Public FORMAT2_0_NotEqual As Object = 3


#Region "Функции проверки зоны"
    ''' <summary>
    ''' The two sets share the values 1 to 3, so a stored number does not show which set it came
    ''' from.
    ''' </summary>
    Public Const pressBtn1EditDevName As Int32 = 1
    Public Const pressBtn2EditDevName As Int32 = 2
    Public Const pressBtn3EditDevName As Int32 = 3
    Public Const pressBtn1EditKey As Int32 = 1
    Public Const pressBtn2EditKey As Int32 = 2
    Public Const pressBtn3EditKey As Int32 = 3
    Public Const pressBtn4EditKey As Int32 = 4
    ''' <summary>
    ''' Has no As clause, so the result type is Object. IsReady is checked first because reading
    ''' VolumeLabel on a drive that is not ready throws an IOException. The first match wins, for
    ''' example "/media/x" becomes "/media/x/" and "C:\" stays as it is.
    ''' </summary>
    Public Function getPathToDeviceVSPKGSM()
        Dim driveSeek As String = "", disks() As String
        Dim oneDisk As System.IO.DriveInfo
        Dim i As Integer


        'достаем список всех дисков
        disks = ListAllDrives()

        'делаем цикл обхода дисков с поиском диска с меткой seekingLabel
        For i = 0 To disks.Length - 1
            oneDisk = FileIO.FileSystem.GetDriveInfo(disks(i))
            If oneDisk.IsReady AndAlso oneDisk.VolumeLabel = seekingLabel Then
                ' Под Mono корень диска - путь монтирования без разделителя в конце: добавляем его.
                driveSeek = disks(i).TrimEnd(System.IO.Path.DirectorySeparatorChar) & System.IO.Path.DirectorySeparatorChar
                Return driveSeek
            End If
        Next

        driveSeek = ""
        Return driveSeek

    End Function

    ''' <summary>
    ''' Keeps at most 10 characters, pads an odd length with "f", swaps each character pair, pads
    ''' with "ff" up to five pairs, then appends "01". For example, "12345" becomes "12345f", then
    ''' "2143f5", then "2143f5ffff", then "2143f5ffff01". Empty input returns 20 "f" characters.
    ''' </summary>
    Public Function transCodePortal(ByVal inSrt_ As String) As String
        Const disableStr As String = "ffffffffffffffffffff"
        Dim retStr As String = ""
        If inSrt_.Length > 10 Then
            inSrt_ = Mid(inSrt_, 1, 10)
        End If
        If inSrt_.Length > 0 Then
            ' Real division exceeds integer division only for odd lengths: 5/2 = 2.5 > 2.
            If inSrt_.Length / 2 > inSrt_.Length \ 2 Then
                inSrt_ = inSrt_ & "f"
            End If
            For i As Int32 = 1 To inSrt_.Length \ 2
                retStr = retStr & Mid(inSrt_, i * 2, 1)
                retStr = retStr & Mid(inSrt_, i * 2 - 1, 1)
            Next
            If inSrt_.Length \ 2 < 5 Then
                For i As Int32 = inSrt_.Length \ 2 + 1 To 5
                    retStr = retStr & "ff"
                Next
            End If
            retStr = retStr & "01"
        Else
            Return disableStr
        End If
        Return retStr
    End Function

#End Region

    Public Function ListAllDrives() As String()
        Dim s As String()
        s = (System.IO.Directory.GetLogicalDrives)
        Return (s)
    End Function


    Public Function WriteLogFile(ByVal location As String, ByVal fileName As String) As Boolean
        Dim infoStr As String
        infoStr = location
        ' Appends location exactly as given, with no line break, and creates the file if it does
        ' not exist.
        My.Computer.FileSystem.WriteAllText(fileName, infoStr, True)
    End Function


End Module
